' An About dialog fills its labels and tooltips from shared setting helpers on load, closes on
' Escape or a click on the form or its listed labels, and hands the website label and contact link
' off to browser and email helpers.
Imports Utility.Setting
Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Lets the form see key presses before the focused child control, so Escape reaches
        ' frmAbout_KeyDown wherever focus sits.
        Me.KeyPreview = True

        lblProduct.Text = GetProductName()
        lblVersion.Text = GetVersion(4)
        lblCopyright.Text = GetCopyright()
        lnkContact.Text = "author@lockapp.example"

        ToolTip1.SetToolTip(Me.lnkContact, "Contact the author via email")
        ToolTip1.SetToolTip(lblWebsite, "Visit " & GetWebsiteUrl())

        Me.txtFocus.Left = -100 '** This hides the cursor from the center of the form
    End Sub

    Private Sub frmAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' lblWebsite and lnkContact are absent from this list, so clicking them runs their own action
    ''' instead of closing.
    ''' </summary>
    Private Sub frmAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click, Label2.Click, Label1.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click
        Me.Close()
    End Sub

    Private Sub lblWebsite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblWebsite.Click
        Dim sUrl As String = GetWebsiteUrl()
        OpenWebsiteURL(sUrl, Me, Browser.DefaultBrowser)
    End Sub
    Private Sub lnkContact_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkContact.LinkClicked
        CreateClientSideEmail(Me, "author@lockapp.example", GetProductName())
    End Sub
End Class
