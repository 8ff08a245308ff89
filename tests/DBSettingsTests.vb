Imports ItemExtendedCost_Maker
Imports Xunit

''' <summary>
''' Checks the database settings window against the shared default settings object: one test types
''' values into the form, clicks its button, and expects the window disposed with the values
''' persisted; the other seeds settings in memory and expects the new window to show them, password
''' masked.
''' </summary>
Public Class DBSettingsTests
    Private ReadOnly Settings As ItemExtendedCost_Maker.My.MySettings = ItemExtendedCost_Maker.My.MySettings.Default

    <Fact>
    Public Sub SaveKeepsTypedSettingsAndClosesTheWindow()
        ' The random suffix makes each value unique, so leftovers from earlier runs cannot satisfy
        ' the assertions.
        Dim run = Guid.NewGuid().ToString("N")
        Dim window As New DBSettings()
        window.Show()
        window.hostname_i.Text = "host" & run
        window.port_i.Text = "port" & run
        window.username_i.Text = "user" & run
        window.password_i.Text = "pass" & run
        window.database_i.Text = "db" & run
        window.Button1.PerformClick()
        Assert.True(window.IsDisposed)
        ' Reload rereads stored values over in-memory ones, so these checks pass only if the click
        ' saved them.
        Settings.Reload()
        Assert.Equal("host" & run, Settings.hostname_ix)
        Assert.Equal("port" & run, Settings.port_ix)
        Assert.Equal("user" & run, Settings.username_ix)
        Assert.Equal("pass" & run, Settings.password_ix)
        Assert.Equal("db" & run, Settings.database_ix)
    End Sub

    <Fact>
    Public Sub StartShowsStoredSettingsWithPasswordMasked()
        Settings.hostname_ix = "stored-host"
        Settings.port_ix = "3306"
        Settings.username_ix = "stored-user"
        Settings.password_ix = "stored-pass"
        Settings.database_ix = "stored-db"
        Using window As New DBSettings()
            Assert.Equal("stored-host", window.hostname_i.Text)
            Assert.Equal("3306", window.port_i.Text)
            Assert.Equal("stored-user", window.username_i.Text)
            Assert.Equal("stored-pass", window.password_i.Text)
            Assert.Equal("stored-db", window.database_i.Text)
            Assert.Equal("*"c, window.password_i.PasswordChar)
        End Using
        ' Reload discards the unsaved seeded values so they do not leak into other tests.
        Settings.Reload()
    End Sub
End Class
