''' <summary>What the toolbar does with the shown grid: save, open, Excel, print.</summary>
Public Class FileTests

    ''' <summary>
    ''' Starts on a fresh database and scans an SSCC, then its GTIN code, so one pallet is stored.
    ''' It then shows the Database tab, since the toolbar acts on the shown grid.
    ''' </summary>
    Private Shared Function DatabaseTabWithOnePallet() As App
        Dim app As New App()
        app.Scan("00123456789012345675")
        app.Scan("02095011010209171725013110ABC")
        app.Click(App.DatabaseTabX, App.TabY)
        Return app
    End Function

    <Fact>
    Public Sub SaveWritesTheShownGridAndOpenShowsTheFile()
        Using app = DatabaseTabWithOnePallet()
            app.Click(App.SaveX, App.ToolY, pause:=2500)
            ' The file dialogs open in the home folder, so a bare name is enough to write the file
            ' there.
            app.Type("pallets.txt")
            app.Key("Return", 2000)
            ' Each row is tab-separated, with the SSCC shown without its 00 prefix and followed by
            ' the GTIN.
            Assert.Contains("123456789012345675" & vbTab & "09501101020917" & vbTab,
                            IO.File.ReadAllText(IO.Path.Combine(app.Home, "pallets.txt")))
            app.Click(App.OpenX, App.ToolY, pause:=2500)
            app.Key("Return", 2000)
            ' Opening the saved file must bring up a visible window whose name holds the SSCC and
            ' the GTIN together.
            Assert.NotEqual("", App.Shell("search --onlyvisible --name 123456789012345675.09501101020917").Trim())
        End Using
    End Sub

    <Fact>
    Public Sub ExcelExportWritesTheShownGridToAWorkbook()
        Using app = DatabaseTabWithOnePallet()
            app.Click(App.ExcelX, App.ToolY, pause:=3000)
            ' A full path is typed here, so the workbook lands in the home folder whatever folder
            ' the dialog shows.
            app.Type(IO.Path.Combine(app.Home, "pallets.xlsx"))
            app.Key("Return", 5000)
            ' An .xlsx file is a zip archive that keeps cell text in xl/sharedStrings.xml, so both
            ' the GS1 heading and the GTIN appear there between tags.
            Using book = IO.Compression.ZipFile.OpenRead(IO.Path.Combine(app.Home, "pallets.xlsx"))
                Using strings As New IO.StreamReader(book.GetEntry("xl/sharedStrings.xml").Open())
                    Dim text = strings.ReadToEnd()
                    Assert.Contains(">GS1<", text)
                    Assert.Contains(">09501101020917<", text)
                End Using
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExcelExportWithoutExcelSaysSo()
        Dim excel = IO.Path.Combine(App.Folder, "Excel.dll")
        ' Renaming Excel.dll makes the export unable to load it. Finally renames it back even when
        ' the assert fails, because every test runs from this folder.
        IO.File.Move(excel, excel & ".away")
        Try
            Using app = DatabaseTabWithOnePallet()
                app.Click(App.ExcelX, App.ToolY, pause:=3000)
                Assert.True(app.HasWindow("OK"))
            End Using
        Finally
            IO.File.Move(excel & ".away", excel)
        End Try
    End Sub

    ''' <summary>
    ''' Passed as prepare, so the rows exist before the program starts. A recursive count from 1 to
    ''' 40 inserts 40 rows with the same GTIN and date; printf pads i to five digits, so i = 1 gives
    ''' 123456789012300001 and i = 40 gives 123456789012300040.
    ''' </summary>
    Private Shared Sub FortyPallets(ByVal app As App)
        app.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 40) " &
                "INSERT INTO idata (SSCC, GS1, [Date]) SELECT printf('1234567890123%05d', i), '09501101020917', '15.12.2026 10:00:00' FROM n")
    End Sub

    <Fact>
    Public Sub PrintShowsThePreviewOnAsManyPagesAsTheRowsNeed()
        Using app As New App(prepare:=AddressOf FortyPallets)
            app.Click(App.DatabaseTabX, App.TabY)
            app.Click(App.PrintX, App.ToolY, pause:=5000)
            ' The preview is known to be open by visible windows named Close and Page.
            Assert.True(app.HasWindow("Close") AndAlso app.HasWindow("Page"))
            ' The preview (unnamed, 800 wide) shows its pages one below the other: a second page
            ' is white where a single page leaves the grey background.
            Dim preview = App.Shell("search --onlyvisible --maxdepth 1 --name ""^$""").Split(CChar(vbLf)).First(Function(w) w <> "" AndAlso App.Geometry(w, "WIDTH") = 800)
            Assert.Equal(&HFFFFFF, app.Pixel(preview, 400, 450))
        End Using
    End Sub

End Class
