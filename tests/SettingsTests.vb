Imports Xunit

Public Class SettingsTests
    <Fact>
    Public Sub SettingsSavesAndReloadsTheOneSynchronizedDefault()
        ' Settings must be the same instance as MySettings.Default.
        Assert.Same(Global.My.MySettings.Default, Settings)
        Assert.True(Settings.IsSynchronized)
        ' Passes only if Save then Reload run without throwing.
        Settings.Save()
        Settings.Reload()
    End Sub
End Class
