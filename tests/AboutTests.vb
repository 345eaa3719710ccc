''' <summary>
''' Checks the about window on its own and when opened from the main window. Each test creates and
''' shows a form, drives it with PerformClick or Raise, then pumps the message loop with
''' PumpUntilClosed and counts a disposed form as closed.
''' </summary>
Public Class AboutTests

    <Fact>
    Sub AboutShowsVersionInfoAndClosesOnEscapeOrALabelClick()
        Dim form As New frmAbout
        form.Show()
        Assert.Equal("WindowsLock", form.lblProduct.Text)
        Assert.Equal("1.0.0.0", form.lblVersion.Text)
        Assert.Equal("Copyright (c) 2026 LockApp", form.lblCopyright.Text)
        ' Raise calls the form's protected OnKeyDown by reflection, so Escape reaches the form's
        ' key handling without a real keyboard.
        Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(PumpUntilClosed(form, 1))

        ' Opened from the main window as the program does; a label click must hand the window back.
        UseSettingsFile(DelayJson(10))
        Dim main As New frmMain
        main.Show()
        ' The timer ticks only while a message loop runs, so it can act while btnAbout's click is
        ' in progress. It disables itself first so that it fires once. Single throws unless
        ' exactly one about window is open.
        Dim clicker As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler clicker.Tick, Sub()
                                     clicker.Enabled = False
                                     Raise(Application.OpenForms.OfType(Of frmAbout).Single().Label1, "OnClick", EventArgs.Empty)
                                 End Sub
        main.btnAbout.PerformClick()
        main.btnLockNow.PerformClick()
        Assert.True(PumpUntilClosed(main, 1))
    End Sub

    <Fact>
    Sub WebsiteBannerPointsAtTheWebsiteUrl()
        Dim form As New frmAbout
        form.Show()
        Assert.Equal("https://lockapp.example/", GetWebsiteUrl())
        Assert.Equal("Visit https://lockapp.example/", form.ToolTip1.GetToolTip(form.lblWebsite))
        form.Close()
    End Sub

    <Fact>
    Sub ContactLinkNamesTheAuthorAndTheProduct()
        Dim form As New frmAbout
        form.Show()
        Assert.Equal("author@lockapp.example", form.lnkContact.Text)
        Assert.Equal("Contact the author via email", form.ToolTip1.GetToolTip(form.lnkContact))
        Assert.Equal("WindowsLock", GetProductName())
        form.Close()
    End Sub

End Class
