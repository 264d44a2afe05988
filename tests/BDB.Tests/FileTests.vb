''' <summary>What the toolbar does with the shown grid: save, open, Excel, print.</summary>
Public Class FileTests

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
            app.Type("pallets.txt")
            app.Key("Return", 2000)
            Assert.Contains("123456789012345675" & vbTab & "09501101020917" & vbTab,
                            IO.File.ReadAllText(IO.Path.Combine(app.Home, "pallets.txt")))
            app.Click(App.OpenX, App.ToolY, pause:=2500)
            app.Key("Return", 2000)
            Assert.NotEqual("", App.Shell("search --onlyvisible --name 123456789012345675.09501101020917").Trim())
        End Using
    End Sub

    <Fact>
    Public Sub ExcelExportWritesTheShownGridToAWorkbook()
        Using app = DatabaseTabWithOnePallet()
            app.Click(App.ExcelX, App.ToolY, pause:=3000)
            app.Type(IO.Path.Combine(app.Home, "pallets.xlsx"))
            app.Key("Return", 5000)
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
    Public Sub PrintShowsThePreview()
        Using app = DatabaseTabWithOnePallet()
            app.Click(App.PrintX, App.ToolY, pause:=4000)
            Assert.True(app.HasWindow("Close") AndAlso app.HasWindow("Page"))
        End Using
    End Sub

End Class
