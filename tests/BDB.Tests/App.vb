Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts BDB.exe under Mono on the test's X display (xvfb-run), as the README does, on a fresh
''' DB2.sdf made from src/DB2.sql, drives it with xdotool and reads what it stores.
''' </summary>
Public Class App
    Implements IDisposable

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Database As String = IO.Path.Combine(Folder, "DB2.sdf")
    Private ReadOnly process As Process
    Public ReadOnly Window As String
    ''' <summary>The user's home: the settings, and the folder the file dialogs open in.</summary>
    Public ReadOnly Home As String
    ''' <summary>The test run's own X connection, kept open so that Xvfb never resets between two starts.</summary>
    Private Shared display As IntPtr

    ''' <summary>Without a home, starts on a fresh database and a new home; with one, starts again on both.</summary>
    Public Sub New(Optional ByVal lang As String = "C", Optional ByVal prepare As Action(Of App) = Nothing, Optional ByVal home As String = Nothing)
        If home Is Nothing Then
            IO.File.Delete(Database)
            IO.File.Delete(IO.Path.Combine(Folder, "MyXML.xml"))
            Sql(IO.File.ReadAllText(IO.Path.Combine(Folder, "DB2.sql")))
            If prepare IsNot Nothing Then prepare(Me)
            home = IO.Path.Combine(IO.Path.GetTempPath(), "bdbhome" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(home)
        End If
        Me.Home = home
        If display = IntPtr.Zero Then display = XOpenDisplay(IntPtr.Zero)
        Dim info As New ProcessStartInfo("mono", "BDB.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("LANG") = lang
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("XDG_CONFIG_HOME") = IO.Path.Combine(home, ".config")
        info.EnvironmentVariables("XDG_DATA_HOME") = IO.Path.Combine(home, ".local/share")
        process = Process.Start(info)
        Dim sw = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < 60000 AndAlso Not process.HasExited
            Window = Windows("BDB").LastOrDefault()
            If Window <> "" AndAlso Scalar("SELECT COUNT(*) FROM pocetspusteni") = "1" Then Exit Do
            Thread.Sleep(500)
        Loop
        If Window = "" Then Throw New Exception(If(process.HasExited, "BDB.exe exited with code " & process.ExitCode & " before its window showed", "BDB.exe showed no window within 60 s"))
        Thread.Sleep(3000)
    End Sub

    ''' <summary>Runs xdotool with these arguments and returns what it printed.</summary>
    Public Shared Function Shell(ByVal args As String, Optional ByVal tool As String = "xdotool") As String
        Dim p = Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    ''' <summary>Types as a keyboard-wedge scanner does: fast keys, then a pause.</summary>
    Public Sub Scan(ByVal code As String)
        Shell("type --delay 8 " & code)
        Thread.Sleep(1500)
    End Sub

    Public Sub Key(ByVal keys As String, Optional ByVal pause As Integer = 1000)
        Shell("key " & keys)
        Thread.Sleep(pause)
    End Sub

    Public Sub Type(ByVal text As String)
        Shell("type --delay 20 """ & text & """")
        Thread.Sleep(500)
    End Sub

    ''' <summary>Clicks at x, y in the main window.</summary>
    Public Sub Click(ByVal x As Integer, ByVal y As Integer, Optional ByVal button As Integer = 1, Optional ByVal pause As Integer = 1500, Optional ByVal inWindow As String = Nothing)
        Shell("mousemove --window " & If(inWindow, Window) & " " & x & " " & y & " click " & button)
        Thread.Sleep(pause)
    End Sub

    ''' <summary>Deletes the first row on the Database tab; the program saves the delete at close.</summary>
    Public Sub DeleteFirstStoredRow()
        Click(DatabaseTabX, TabY)
        Click(20, 118)
        Key("Delete")
    End Sub

    ''' <summary>The shown grid, as the Copy button puts it on the clipboard.</summary>
    Public Function CopyGrid() As String
        Click(232, 12)
        Return Shell("-o -selection clipboard", "xclip")
    End Function

    ''' <summary>The visible windows whose name is exactly this one, as xdotool lists them.</summary>
    Public Shared Function Windows(ByVal name As String) As String()
        Return Shell("search --onlyvisible --name ""^" & name & "$""").Split(New Char() {CChar(vbLf)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Function HasWindow(ByVal name As String) As Boolean
        Return Windows(name).Length > 0
    End Function

    Public Sub Sql(ByVal text As String, ParamArray values() As Object)
        Using con As New SqliteConnection("Data Source=" & Database)
            con.Open()
            Using cmd As New SqliteCommand(text, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & (i + 1), values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Scalar(ByVal text As String) As String
        Using con As New SqliteConnection("Data Source=" & Database)
            con.Open()
            Using cmd As New SqliteCommand(text, con)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11.so.6" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As Long
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As Long, ByVal propagate As Boolean, ByVal mask As Long, ByVal ev As Long()) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Private Declare Function XGetImage Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As Long, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal planes As Long, ByVal format As Integer) As IntPtr
    Private Declare Function XGetPixel Lib "libX11.so.6" (ByVal image As IntPtr, ByVal x As Integer, ByVal y As Integer) As Long

    ''' <summary>A window's colour (&amp;HRRGGBB) at x, y: one pixel, read as a ZPixmap (2) over all planes.</summary>
    Public Function Pixel(ByVal window As String, ByVal x As Integer, ByVal y As Integer) As Integer
        Return CInt(XGetPixel(XGetImage(display, CLng(window), x, y, 1, 1, -1, 2), 0, 0) And &HFFFFFF)
    End Function

    ''' <summary>Closes the main window as a window manager's close button does; true once the program has ended.</summary>
    Public Function Close() As Boolean
        ' An XClientMessageEvent: ClientMessage (33), sent, display, window, WM_PROTOCOLS, format 32, WM_DELETE_WINDOW.
        Dim ev(23) As Long
        ev(0) = 33 : ev(2) = 1 : ev(3) = display.ToInt64() : ev(4) = CLng(Window) : ev(6) = 32
        ev(5) = XInternAtom(display, "WM_PROTOCOLS", False)
        ev(7) = XInternAtom(display, "WM_DELETE_WINDOW", False)
        XSendEvent(display, ev(4), False, 0, ev)
        XFlush(display)
        Return process.WaitForExit(20000)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not process.HasExited Then process.Kill()
        process.WaitForExit()
    End Sub

    ''' <summary>A window's WIDTH or HEIGHT, as xdotool reports it.</summary>
    Public Shared Function Geometry(ByVal window As String, ByVal name As String) As Integer
        Return CInt(Shell("getwindowgeometry --shell " & window).Split(CChar(vbLf)).First(Function(l) l.StartsWith(name & "=")).Substring(name.Length + 1))
    End Function

    ''' <summary>An x near the window's right edge: the country list, and on the SSCC tab the GTIN filter below it.</summary>
    Public Function RightX() As Integer
        Return Geometry(Window, "WIDTH") - 200
    End Function

    ' Places in the main window (x, y from its top-left corner).
    Public Const DatabaseTabX As Integer = 78, TabY As Integer = 74, SsccTabX As Integer = 134
    Public Const ToolY As Integer = 12, NewX As Integer = 26, OpenX As Integer = 73, SaveX As Integer = 129, PrintX As Integer = 177
    Public Const ExcelX As Integer = 399, SettingsX As Integer = 460, AboutX As Integer = 525
End Class
