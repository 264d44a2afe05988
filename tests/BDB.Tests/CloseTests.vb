''' <summary>
''' Runs the program twice on one home folder. The first run scans a pallet, deletes the first
''' stored row, changes the country and closes. The second run must find the delete saved and store
''' its new scan under the changed country.
''' </summary>
Public Class CloseTests

    <Fact>
    Public Sub CloseSavesTheDeletedRowAndTheNextStartKeepsTheChosenCountry()
        Dim home As String
        Using app As New App("sk_SK.UTF-8")
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110ABC")
            app.DeleteFirstStoredRow()
            app.Click(app.RightX, 43)
            app.Key("Escape")
            ' Slovakia is the start choice under sk_SK, so Down moves to the country after it by
            ' rowid, which is what the second run's scan must carry.
            app.Key("Down")
            ' The delete lives only in the grid until close, so one row is still stored here and
            ' none after Close.
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM idata"))
            Assert.True(app.Close())
            Assert.Equal("0", app.Scalar("SELECT COUNT(*) FROM idata"))
            home = app.Home
        End Using
        Using app As New App(home:=home)
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110ABC")
            Assert.Equal(app.Scalar("SELECT Country FROM country WHERE rowid > (SELECT rowid FROM country WHERE Country = 'Slovakia') ORDER BY rowid LIMIT 1"),
                         app.Scalar("SELECT Country FROM idata"))
        End Using
    End Sub

End Class
