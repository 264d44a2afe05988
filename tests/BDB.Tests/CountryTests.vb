''' <summary>
''' Edits the country list at the right of the main window and checks the country table directly
''' after each edit.
''' </summary>
Public Class CountryTests

    <Fact>
    Public Sub RightClickTypeAndAddStoresANewCountry()
        Using app As New App()
            ' Button 3 is the right click the test name refers to.
            app.Click(app.RightX, 43, 3)
            app.Click(app.RightX, 43)
            app.Key("ctrl+a")
            app.Type("Atlantis")
            app.Key("Tab")
            app.Key("space", 2000)
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM country WHERE Country = 'Atlantis'"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesTheChosenCountry()
        Using app As New App("sk_SK.UTF-8")
            app.Click(app.RightX, 43)
            app.Key("Escape")
            app.Key("Delete", 2000)
            ' Slovakia is the start choice under sk_SK, so this single string checks both that its
            ' row is gone and what total remains.
            Assert.Equal("0|135", app.Scalar("SELECT SUM(Country = 'Slovakia') || '|' || COUNT(*) FROM country"))
        End Using
    End Sub

End Class
