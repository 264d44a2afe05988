Public Class CountryTests

    <Fact>
    Public Sub RightClickTypeAndAddStoresANewCountry()
        Using app As New App()
            Dim width = CInt(App.Shell("getwindowgeometry --shell " & app.Window).Split(CChar(vbLf)).First(Function(l) l.StartsWith("WIDTH=")).Substring(6))
            app.Click(width - 200, 43, 3)
            app.Click(width - 200, 43)
            app.Key("ctrl+a")
            app.Type("Atlantis")
            app.Key("Tab")
            app.Key("space", 2000)
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM country WHERE Country = 'Atlantis'"))
        End Using
    End Sub

End Class
