''' <summary>
''' Exercises the application settings. Reset restores the values from the settings file, Save
''' persists the current values, and Reload replaces in-memory changes with the saved ones.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub DefaultsComeFromTheSettingsFile()
        Dim settings = Global.Brivitec.My.Settings
        settings.Reset()
        Assert.True(settings.PopUpBlockerEnabled)
        Assert.False(settings.PopSound)
        Assert.True(settings.UsePhishingFilter)
        Assert.Equal({".zip", ".exe", ".msi", ".rar"}, settings.FilesToDL.Cast(Of String)())
        Assert.Equal({"www.google.com", "www.msdn.com"}, settings.AllowedPopSites.Cast(Of String)())
        Assert.Contains("ieclone.mdb", settings.iecloneConnectionString)
    End Sub

    <Fact>
    Public Sub ChangesSurviveSaveAndReload()
        Dim settings = Global.Brivitec.My.Settings
        Try
            settings.PopSound = True
            Dim sites As New StringCollection()
            sites.AddRange({"a.example.org", "b.example.org"})
            settings.BlockedSites = sites
            settings.Save()

            ' These changes are never saved, so Reload must bring back True and the two sites
            ' saved above.
            settings.PopSound = False
            settings.BlockedSites = New StringCollection()
            settings.Reload()

            Assert.True(settings.PopSound)
            Assert.Equal({"a.example.org", "b.example.org"}, settings.BlockedSites.Cast(Of String)())
        Finally
            ' Resetting and saving in Finally puts the stored defaults back, even after a failed
            ' assertion, so other tests start from them.
            settings.Reset()
            settings.Save()
        End Try
        Assert.False(settings.PopSound)
    End Sub
End Class
