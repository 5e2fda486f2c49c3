''' <summary>
''' Checks that My.Settings yields one synchronized default instance, and that Save then Reload
''' complete.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub MySettingsIsTheOneSynchronizedDefault()
        Dim settings = My.Settings
        Assert.Same(My.MySettings.Default, settings)
        Assert.Same(settings, My.Settings)
        Assert.True(settings.IsSynchronized)

        settings.Save()
        settings.Reload()
    End Sub
End Class
