''' <summary>
''' Checks that Settings is the same instance as My.MySettings.Default, is synchronized, and saves
''' then reloads without throwing.
''' </summary>
Public Class SettingsProviderTests
    <Fact>
    Public Sub SettingsIsTheSynchronizedDefaultAndSavesAndReloads()
        Assert.Same(My.MySettings.Default, Settings)
        Assert.True(Settings.IsSynchronized)
        Settings.Save()
        Settings.Reload()
    End Sub
End Class
