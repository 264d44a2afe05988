Public Class ScanTests

    <Fact>
    Public Sub StartPicksTheCountryAndAScanStoresOnePalletRecord()
        Using app As New App("sk_SK.UTF-8")
            Assert.NotEqual("0", app.Scalar("SELECT COUNT(*) FROM fdate"))
            app.Scan("00123456789012345675")
            app.Scan("020950110102091717250131310300050010ABC")
            Assert.Equal("123456789012345675|09501101020917|310125|ABC|0.500|Slovakia",
                         app.Scalar("SELECT SSCC || '|' || GS1 || '|' || [Expiration Date ] || '|' || [Batch Numbers] || '|' || [Product Net Weight(kg)] || '|' || Country FROM idata"))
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
            app.Key(answer, 2000)
            Assert.Equal("1|" & batch, app.Scalar("SELECT COUNT(*) || '|' || MAX([Batch Numbers]) FROM idata"))
        End Using
    End Sub

    <Fact>
    Public Sub NewClearsTheScanGrid()
        Using app As New App()
            app.Scan("00123456789012345675")
            Assert.Contains("123456789012345675", app.CopyGrid())
            app.Click(App.NewX, App.ToolY)
            Assert.DoesNotContain("123456789012345675", app.CopyGrid())
        End Using
    End Sub

End Class
