Imports System.IO

Public Class SettingsTests

    <Fact>
    Sub SaveStoresTheDelayAndCloseLeavesWithoutSaving()
        UseSettingsFile(DelayJson(42))
        Dim form As New frmSettings
        form.Show()
        ' NumericUpDown.Value is a Decimal, hence 42D for the stored 42.
        Assert.Equal(42D, form.nudLockDelay.Value)
        form.nudLockDelay.Value = 7
        form.btnSave.PerformClick()
        Assert.True(PumpUntilClosed(form, 1))
        Assert.Equal(7, APP_SETTINGS.General.LockdownDelay)
        ' Clearing the shared settings before reloading proves that the 7 came from the file, not
        ' from memory.
        APP_SETTINGS = Nothing
        Assert.True(LoadSettings().Success)
        Assert.Equal(7, APP_SETTINGS.General.LockdownDelay)

        form = New frmSettings
        form.Show()
        form.nudLockDelay.Value = 99
        form.btnClose.PerformClick()
        Assert.True(PumpUntilClosed(form, 1))
        ' Reloading still gives 7, so closing the form discarded the 99.
        Assert.True(LoadSettings().Success)
        Assert.Equal(7, APP_SETTINGS.General.LockdownDelay)
    End Sub

    <Fact>
    Sub StoredDelayIsClampedToThreeThroughOneHundredTwenty()
        ' Clamping happens on load: a stored 500 reads back as 120, and 0 reads back as 3.
        UseSettingsFile(DelayJson(500))
        Assert.Equal(120, APP_SETTINGS.General.LockdownDelay)
        UseSettingsFile(DelayJson(0))
        Assert.Equal(3, APP_SETTINGS.General.LockdownDelay)
    End Sub

    <Fact>
    Sub FailedSaveReportsWhy()
        UseSettingsFile(DelayJson(10))
        ' With the loaded file deleted, saving is expected to fail, and its message is expected to
        ' name the file.
        File.Delete(Path.Combine(APP_PATH, FILE_JSON))
        Dim status = SaveJsonSettings()
        Assert.False(status.Success)
        Assert.Contains(FILE_JSON, status.Message)
    End Sub

End Class
