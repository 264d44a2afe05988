''' <summary>
''' Covers adding a column through the Settings dialog and refusing a blank name. It also checks a
''' start after the saved port has been rewritten to one that is gone, and the About box opening and
''' closing.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAddsANamedColumnToIdataAndRefusesABlankName()
        Using app As New App()
            app.Click(App.SettingsX, App.ToolY, pause:=2500)
            Dim dialog = App.Windows("Settings").First()
            ' These positions are taken inside the Settings dialog window, not the main window.
            app.Click(172, 23, inWindow:=dialog)
            app.Click(172, 365, inWindow:=dialog)
            app.Type("Pallet No")
            app.Click(380, 365, pause:=2500, inWindow:=dialog)
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM pragma_table_info('idata') WHERE name = 'Pallet No'"))
            Dim columns = app.Scalar("SELECT COUNT(*) FROM pragma_table_info('idata')")
            app.Click(172, 365, inWindow:=dialog)
            app.Key("ctrl+a BackSpace")
            app.Type("  ")
            app.Click(380, 365, pause:=2500, inWindow:=dialog)
            ' A name of only spaces must leave the column count as it was after the first add.
            Assert.Equal(columns, app.Scalar("SELECT COUNT(*) FROM pragma_table_info('idata')"))
            ' The error box is the second window named BDB.
            Assert.Equal(2, App.Windows("BDB").Length)
        End Using
    End Sub

    <Fact>
    Public Sub AStartWithASavedPortThatIsGoneStillOpens()
        Dim home As String
        Using app As New App()
            Assert.True(app.Close())
            home = app.Home
        End Using
        ' The settings file is written under the home folder by the first run's close, and Single
        ' expects exactly one such file.
        Dim config = IO.Directory.GetFiles(home, "user.config", IO.SearchOption.AllDirectories).Single()
        ' The pattern keeps the com setting's opening and value tag as group 1 and puts 99 in
        ' place of the stored value.
        IO.File.WriteAllText(config, Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(config), "(name=""com"" serializeAs=""String"">\s*<value>)[^<]*", "${1}99"))
        Using app As New App(home:=home)
            ' Even with the port changed to 99, the second start must still reach its main window.
            Assert.True(app.HasWindow("BDB"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensAndCloses()
        Using app As New App()
            app.Click(App.AboutX, App.ToolY, pause:=2500)
            
            Assert.True(app.HasWindow("About BDB"))
            app.Key("Return", 1500)
            ' Return must close the About box.
            Assert.False(app.HasWindow("About BDB"))
        End Using
    End Sub

End Class
