''' <summary>
''' Checks what the Database and SSCC tabs show, reading each through the text the Copy button puts
''' on the clipboard. A GTIN alias is seeded before start, and pallets are picked by SSCC on the
''' SSCC tab.
''' </summary>
Public Class ViewTests

    Private Shared Sub OneAliasedPallet(ByVal app As App)
        ' Passed as prepare, so the alias Milk for GTIN 09501101020917 is stored before the
        ' program starts.
        app.Sql("INSERT INTO GTINALIAS (GTIN, Alias, Color) VALUES (@p1, @p2, @p3)", "09501101020917", "Milk", "Red")
    End Sub

    ''' <summary>Scans two pallet codes (GTIN 09501101020917, then 04006381333931 on the second SSCC), then picks SSCC 123456789012345675 on the SSCC tab.</summary>
    Private Shared Sub ScanTwoAndChooseTheFirstSscc(ByVal app As App, ByVal secondSscc As String)
        app.Scan("00123456789012345675")
        app.Scan("02095011010209171725013110ABC")
        ' The GTIN filter test passes the first SSCC again, so both GTIN codes are scanned under
        ' the same SSCC.
        app.Scan("00" & secondSscc)
        app.Scan("02040063813339311725020110DEF")
        ChooseSscc(app, "123456789012345675")
    End Sub

    ''' <summary>Picks a pallet on the SSCC tab by typing its SSCC into the list.</summary>
    Private Shared Sub ChooseSscc(ByVal app As App, ByVal sscc As String)
        app.Click(App.SsccTabX, App.TabY)
        app.Click(150, 96)
        ' Ctrl+A selects the list's current text, so the typed SSCC replaces it instead of being
        ' appended.
        app.Key("ctrl+a")
        app.Type(sscc)
        app.Key("Escape")
    End Sub

    <Fact>
    Public Sub DatabaseTabShowsTheStoredRowWithItsAlias()
        Using app As New App(prepare:=AddressOf OneAliasedPallet)
            app.Scan("00123456789012345675")
            app.Scan("02095011010209171725013110ABC")
            app.Click(App.DatabaseTabX, App.TabY)
            Dim grid = app.CopyGrid()
            ' The header ends with a tab before the line break, so alias is the last column
            ' heading.
            Assert.Contains("GS1" & vbTab & "Date" & vbTab & "alias" & vbTab & vbCrLf, grid)
            Assert.Contains("123456789012345675" & vbTab & "09501101020917" & vbTab, grid)
            ' The alias seeded for the pallet's GTIN must show in its row.
            Assert.Contains(vbTab & "Milk" & vbTab, grid)
        End Using
    End Sub

    <Fact>
    Public Sub SsccTabListsThePalletChosenByItsSscc()
        Using app As New App(prepare:=AddressOf OneAliasedPallet)
            ScanTwoAndChooseTheFirstSscc(app, "123456789012345682")
            Dim grid = app.CopyGrid()
            Assert.Contains("123456789012345675" & vbTab & "09501101020917" & vbTab, grid)
            ' Only the chosen SSCC's pallet lists, not the other scanned one.
            Assert.DoesNotContain("123456789012345682", grid)
            Assert.Contains("Milk", grid)
            ' With the first pallet deleted on the Database tab (saved only at close), the other still lists.
            app.DeleteFirstStoredRow()
            ChooseSscc(app, "123456789012345682")
            Assert.Contains("123456789012345682" & vbTab & "04006381333931" & vbTab, app.CopyGrid())
        End Using
    End Sub

    <Fact>
    Public Sub GtinFilterKeepsTheRowsOfTheChosenGtin()
        Using app As New App()
            ScanTwoAndChooseTheFirstSscc(app, "123456789012345675")
            Assert.Contains(vbTab & "04006381333931" & vbTab, app.CopyGrid())
            ' At RightX and y 96 on the SSCC tab sits the GTIN filter. Down then Return picks an
            ' entry that must keep only the 09501101020917 rows.
            app.Click(app.RightX, 96)
            app.Key("Down", 500)
            app.Key("Return")
            Dim grid = app.CopyGrid()
            Assert.Contains(vbTab & "09501101020917" & vbTab, grid)
            Assert.DoesNotContain("04006381333931", grid)
        End Using
    End Sub

End Class
