' Shows the shared lockdown delay in a numeric box when the form loads, and on Save writes it back
' to the shared settings and persists them with SaveJsonSettings, closing only when that succeeds.
' Errors are shown in a message box and leave the form open.
Imports Utility.Core
Imports Utility.Method

Public Class frmSettings

#Region "Form"

    ''' <summary>
    ''' True only while Load copies settings into controls; Finally resets it even if loading
    ''' throws.
    ''' </summary>
    Dim m_bFormLoading As Boolean = False

    Private Sub frmSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.m_bFormLoading = True

            With Variables.APP_SETTINGS.General
                Me.nudLockDelay.Value = .LockdownDelay
            End With
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Me.m_bFormLoading = False
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The in-memory setting changes before saving, so it keeps the new value even if the
            ' save fails.
            Variables.APP_SETTINGS.General.LockdownDelay = NumberMethods.CInteger(Me.nudLockDelay.Value)

            Dim results As ReturnStructure = SaveJsonSettings()

            ' A failed save is rethrown so the Catch below shows its message and the form stays
            ' open.
            If Not results.Success Then
                Throw New Exception(results.Message)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

End Class

Public Enum Browser
    DefaultBrowser
    InternetExplorer
    Chrome
    Firefox
    Safari
End Enum
