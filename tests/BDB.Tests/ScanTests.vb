''' <summary>
''' Types scanner codes through xdotool and reads back the idata rows the program stores. One SSCC
''' scan followed by one GTIN scan makes one record holding only that pallet's fields. Rescanning a
''' stored pallet either asks whether to replace it or reports an identical one. The tests also
''' check that a store blocked by a lock is reported and that New clears the scan grid.
''' </summary>
Public Class ScanTests

    <Fact>
    Public Sub StartPicksTheCountryAndEachScanStoresAPalletRecordOfItsOwnFields()
        Using app As New App("sk_SK.UTF-8")
            ' A fresh database plus one start must leave fdate with rows.
            Assert.NotEqual("0", app.Scalar("SELECT COUNT(*) FROM fdate"))
            ' A key held down as long as a hand does is dropped, not taken into the scan.
            App.Shell("keydown x sleep 0.3 keyup x sleep 1")
            app.Scan("00123456789012345675")
            ' In GS1 terms this code holds 02 GTIN 09501101020917, 17 expiry 250131 (stored as
            ' 310125), 3103 net weight 000500 with three decimals (0.500) and 10 batch ABC. The
            ' country Slovakia comes from the sk_SK start.
            app.Scan("020950110102091717250131310300050010ABC")
            Assert.Equal("123456789012345675|09501101020917|310125|ABC|0.500|Slovakia",
                         app.Scalar("SELECT SSCC || '|' || GS1 || '|' || [Expiration Date ] || '|' || [Batch Numbers] || '|' || [Product Net Weight(kg)] || '|' || Country FROM idata"))
            ' The next pallet has a GTIN only, and keeps none of the fields of the one before.
            app.Scan("00123456789012345682")
            ' This code holds only the 02 GTIN field, so batch and expiry must be NULL rather than
            ' ABC and 310125 carried over from the pallet before.
            app.Scan("0204006381333931")
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM idata WHERE GS1 = '04006381333931' AND [Batch Numbers] IS NULL AND [Expiration Date ] IS NULL"))
        End Using
    End Sub

    <Theory>
    <InlineData("Return", "XYZ")>
    <InlineData("Tab Return", "ABC")>
    Public Sub RescanOfAStoredPalletAsksWhetherToReplace(ByVal answer As String, ByVal batch As String)
        Using app As New App()
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110ABC")
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110XYZ")
            ' Return takes the dialog's default and replaces the batch with XYZ. Tab first moves
            ' to the other answer, which keeps ABC. Either way, one row remains.
            app.Key(answer, 2000)
            Assert.Equal("1|" & batch, app.Scalar("SELECT COUNT(*) || '|' || MAX([Batch Numbers]) FROM idata"))
        End Using
    End Sub

    <Fact>
    Public Sub RescanOfAnIdenticalPalletSaysItIsStoredAndAsksNothing()
        Using app As New App()
            For i As Integer = 1 To 2
                app.Scan("00123456789012345675")
                app.Scan("020950110102091717250131310300050010ABC")
            Next
            ' A second identical scan brings up a box with OK but no Yes, and stores nothing more.
            Assert.True(app.HasWindow("OK"))
            Assert.False(app.HasWindow("Yes"))
            Assert.Equal("1", app.Scalar("SELECT COUNT(*) FROM idata"))
            app.Key("Return")
            app.Scan("00123456789012345682")
            ' After the box closes, the grid copied after the next SSCC scan must no longer hold
            ' the stored pallet's SSCC.
            Assert.DoesNotContain("123456789012345675", app.CopyGrid())
        End Using
    End Sub

    <Fact>
    Public Sub RescanAfterAnotherRowIsDeletedInTheGridStillAsksAndReplaces()
        Using app As New App()
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110ABC")
            app.Scan("00123456789012345682")
            app.Scan("02040063813339311725020110DEF")
            ' The first pallet is deleted in the grid only. The second pallet is then rescanned
            ' with a new batch and must still be asked about.
            app.DeleteFirstStoredRow()
            app.Click(300, 45)
            app.Scan("00123456789012345682")
            app.Scan("02040063813339311725020110XYZ")
            ' Return answers the replace question, so the stored batch of the second pallet
            ' becomes XYZ.
            app.Key("Return", 2000)
            Assert.Equal("123456789012345682|XYZ", app.Scalar("SELECT SSCC || '|' || [Batch Numbers] FROM idata"))
        End Using
    End Sub

    ''' <summary>Another program holds the database locked: the store waits for it, then fails.</summary>
    <Fact>
    Public Sub AStoreThatFailsIsReported()
        Using app As New App()
            Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & app.Database)
                con.Open()
                ' BEGIN EXCLUSIVE on a separate connection blocks the program's writes until this
                ' connection closes at the end of the test.
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("BEGIN EXCLUSIVE", con)
                    cmd.ExecuteNonQuery()
                End Using
                app.Scan("00123456789012345675")
                app.Scan("02095011010209171725013110ABC")
                ' The 32 s pause covers the program's wait on the lock, after which a visible OK
                ' box must report the failure.
                Threading.Thread.Sleep(32000)
                Assert.True(app.HasWindow("OK"))
                app.Key("Return")
                app.Scan("00123456789012345675")
                ' A second store attempt under the still-held lock must fail and be reported in
                ' the same way.
                app.Scan("02095011010209171725013110XYZ")
                app.Key("Return", 32000)
                Assert.True(app.HasWindow("OK"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NewClearsTheScanGrid()
        Using app As New App()
            app.Scan("00123456789012345675")
            ' An SSCC scan alone already puts it in the grid, which the New button must then
            ' empty.
            Assert.Contains("123456789012345675", app.CopyGrid())
            app.Click(App.NewX, App.ToolY)
            Assert.DoesNotContain("123456789012345675", app.CopyGrid())
        End Using
    End Sub

End Class
