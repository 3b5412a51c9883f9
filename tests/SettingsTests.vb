Imports Xunit

Public Class SettingsTests

    Public Sub New()
        StartFresh()
    End Sub

    <Fact>
    Public Sub FreshConfigGivesDeclaredDefaults()
        ' StartFresh leaves no user file, so these are the declared defaults; LocalBaud is held as
        ' a string.
        Assert.Equal("COM1", My.Settings.LocalCOM)
        Assert.Equal("COM2", My.Settings.RemoteCOM)
        Assert.Equal("19200", My.Settings.LocalBaud)
        Assert.Equal("None", My.Settings.RemoteCOM4)
        Assert.True(My.Settings.IgnoreRTS)
        Assert.Equal("d8c", My.Settings.VID)
    End Sub

    <Fact>
    Public Sub ChangedSettingIsKeptThroughSaveAndReload()
        My.Settings.LocalCOM = "COM5"
        My.Settings.IgnoreRTS = False
        My.Settings.Save()
        ' An unsaved change that Reload must discard, so the assert can only pass if Save wrote
        ' COM5.
        My.Settings.LocalCOM = "COM9"
        My.Settings.Reload()
        Assert.Equal("COM5", My.Settings.LocalCOM)
        Assert.False(My.Settings.IgnoreRTS)
    End Sub
End Class
