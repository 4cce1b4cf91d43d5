''' <summary>
''' Checks that the remembered login settings survive a Save followed by a Reload, and that Reset
''' brings back their defaults.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub RememberedLoginIsSavedAndReloaded()
        Dim settings = Global.My.MySettings.Default
        Assert.Contains("employee_db.accdb", settings.employee_dbConnectionString)
        Try
            settings.hasRememberMe = True
            settings.username = "admin"
            settings.password = "secret"
            settings.Save()

            settings.hasRememberMe = False
            settings.username = "other"
            settings.password = "changed"
            ' Reload discards the unsaved values just set and brings back what Save stored.
            settings.Reload()

            Assert.True(settings.hasRememberMe)
            Assert.Equal("admin", settings.username)
            Assert.Equal("secret", settings.password)
        Finally
            ' Resetting in Finally keeps the saved login from carrying over into later runs.
            settings.Reset()
        End Try
        Assert.False(settings.hasRememberMe)
        Assert.Equal("", settings.username)
    End Sub
End Class
