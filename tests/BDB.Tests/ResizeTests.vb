Imports System.Threading

Public Class ResizeTests

    <Fact>
    Public Sub ResizingTheWindowFitsTheTabsToIt()
        Using app As New App()
            App.Shell("windowsize " & app.Window & " 900 600")
            Thread.Sleep(2000)
            Dim page = App.Shell("search --onlyvisible --name ^Scan$").Trim().Split(CChar(vbLf)).First()
            Dim geometry = App.Shell("getwindowgeometry --shell " & page).Split(CChar(vbLf))
            Assert.InRange(CInt(geometry.First(Function(l) l.StartsWith("WIDTH=")).Substring(6)), 800, 900)
            Assert.InRange(CInt(geometry.First(Function(l) l.StartsWith("HEIGHT=")).Substring(7)), 450, 600)
        End Using
    End Sub

End Class
