''' <summary>
''' Counts down from the configured lockdown delay and locks the workstation when the count reaches
''' zero, then closes the form. The timer and the buttons share the countdown field and the timer's
''' enabled state. The user can lock at once, cancel the countdown, or open the settings or about
''' dialog, which also stops the countdown.
''' </summary>
Public Class frmMain

#Region "Variables"

    '   Form Variables
    Private m_iCountdownToLockValue As Integer = 0

#End Region

#Region "Form Events"

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            '   Set form title
            Me.Text = GetPackageID()

            '   Setup form for lockdown
            lblTime.Text = APP_SETTINGS.General.LockdownDelay.ToString
            ' Tick handler decrements this copy; the label already shows the starting value before
            ' the first tick.
            m_iCountdownToLockValue = APP_SETTINGS.General.LockdownDelay

            '   Start Countdown
            tmrCountdown.Enabled = True
        Catch ex As Exception
            ' An exception here means the timer was never enabled, so no automatic lock happens.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
#End Region

#Region "Controls"

    Private Sub btnLockNow_Click(sender As Object, e As EventArgs) Handles btnLockNow.Click
        LockWorkStation()
        Me.Close()
    End Sub

    Private Sub btnCancelCountdown_Click(sender As Object, e As EventArgs) Handles btnCancelCountdown.Click
        tmrCountdown.Enabled = False
    End Sub

    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        '   Stop Counter
        tmrCountdown.Enabled = False
        '   Launh settings
        Dim frmX As New frmSettings
        ' Modal; nothing re-enables the timer afterwards, so the countdown stays stopped.
        frmX.ShowDialog(Me)
        frmX.Dispose()
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        '   Stop Counter
        tmrCountdown.Enabled = False
        '   Launch about
        Dim frmX As New frmAbout
        frmX.ShowDialog(Me)
        frmX.Dispose()
    End Sub

#End Region

#Region "Timers"
    Private Sub tmrCountdown_Tick(sender As Object, e As EventArgs) Handles tmrCountdown.Tick
        m_iCountdownToLockValue -= 1
        ' With a delay of 3, successive ticks give 2, 1, 0, and the lock happens on the third
        ' tick.
        If m_iCountdownToLockValue = 0 Then
            LockWorkStation()
            Me.Close()
        End If
        lblTime.Text = m_iCountdownToLockValue.ToString
    End Sub

#End Region

End Class
