''' <summary>
''' Checks that repeated access returns the same resource manager, that its base name is
''' Ringtone.Resources, and that an unknown key yields Nothing.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Sub LookupAnswersFromTheCachedRingtoneResourcesSet()
        Dim manager = My.Resources.ResourceManager
        Assert.Same(manager, My.Resources.ResourceManager)
        Assert.Equal("Ringtone.Resources", manager.BaseName)
        Assert.Null(manager.GetString("Missing", My.Resources.Culture))
    End Sub
End Class
