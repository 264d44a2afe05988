Imports System.Threading

Public Class ResizeTests

    <Fact>
    Public Sub ResizingTheWindowFitsTheTabsToIt()
        Using app As New App()
            ' Resizes the main window to 900 by 600; the Scan tab page must then fill most of that
            ' size without exceeding it.
            App.Shell("windowsize " & app.Window & " 900 600")
            Thread.Sleep(2000)
            ' The Scan tab page is an X window of its own, so it can be found and measured by
            ' name.
            Dim page = App.Windows("Scan").First()
            Assert.InRange(App.Geometry(page, "WIDTH"), 800, 900)
            Assert.InRange(App.Geometry(page, "HEIGHT"), 450, 600)
        End Using
    End Sub

End Class
