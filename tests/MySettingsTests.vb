''' <summary>
''' Checks that My.Settings is the shared default instance, reports being synchronized, and saves
''' and reloads without throwing.
''' </summary>
Public Class MySettingsTests

    <Fact>
    Public Sub SettingsIsTheSharedSynchronizedStoreThatSavesAndReloads()
        Assert.Same(My.MySettings.Default, My.Settings)
        Assert.True(My.Settings.IsSynchronized)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Class
