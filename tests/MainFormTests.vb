''' <summary>
''' Checks the main window's countdown. A stored delay is shown and counts down until the window
''' locks and closes, Lock now closes it at once, and cancelling stops the count. An unreadable
''' settings file makes Main throw.
''' </summary>
Public Class MainFormTests

    <Fact>
    Sub StartShowsStoredDelayCountsDownThenLocksAndCloses()
        Assert.True(UseSettingsFile(DelayJson(3)).Success)
        Dim form As New frmMain
        form.Show()
        Assert.Equal(GetPackageID(), form.Text)
        Assert.Equal("Windows Lock", form.Text)
        Assert.Equal("3", form.lblTime.Text)
        Assert.True(PumpUntilClosed(form, 6))
    End Sub

    <Fact>
    Sub StartEndsWithTheMessageOfAnUnreadableSettingsFile()
        Dim status = UseSettingsFile("{ ""Section1"": ")
        Assert.False(status.Success)
        ' Assert.Throws needs the exact type Exception, and its message must equal the one
        ' LoadSettings returned for the malformed file.
        Dim ex = Assert.Throws(Of Exception)(AddressOf CodeModule.Main)
        Assert.Equal(status.Message, ex.Message)
    End Sub

    <Fact>
    Sub LockNowLocksAndCloses()
        UseSettingsFile(DelayJson(60))
        Dim form As New frmMain
        form.Show()
        form.btnLockNow.PerformClick()
        Assert.True(PumpUntilClosed(form, 1))
    End Sub

    <Fact>
    Sub CancelCountdownStopsTheCountAndKeepsTheNumber()
        UseSettingsFile(DelayJson(10))
        Dim form As New frmMain
        form.Show()
        form.btnCancelCountdown.PerformClick()
        ' False means the form was still open after 1.5 seconds, because nothing closes it once
        ' the count is cancelled.
        Assert.False(PumpUntilClosed(form, 1.5))
        Assert.Equal("10", form.lblTime.Text)
        form.Close()
    End Sub

End Class
