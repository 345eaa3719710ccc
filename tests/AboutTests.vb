Public Class AboutTests

    <Fact>
    Sub AboutShowsVersionInfoAndClosesOnEscapeOrALabelClick()
        Dim form As New frmAbout
        form.Show()
        Assert.Equal("WindowsLock", form.lblProduct.Text)
        Assert.Equal("1.0.0.0", form.lblVersion.Text)
        Assert.Equal("Copyright (c) 2026 LockApp", form.lblCopyright.Text)
        Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(PumpUntilClosed(form, 1))

        form = New frmAbout
        form.Show()
        Raise(form.Label1, "OnClick", EventArgs.Empty)
        Assert.True(PumpUntilClosed(form, 1))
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
