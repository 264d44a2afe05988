' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono, where there is no COM. Visual Basic's
' CreateObject on Mono makes the class whose ProgId attribute (or full name) matches, looking
' through the assemblies beside the program, so this assembly only has to sit there.
Imports System.Runtime.InteropServices

''' <summary>The application object that CreateObject("Excel.Application") returns.</summary>
<ComVisible(True)>
<ProgId("Excel.Application")>
Public Class Application

    Private ReadOnly _workbooks As New Workbooks()

    ''' <summary>The open workbooks.</summary>
    Public ReadOnly Property Workbooks As Workbooks
        Get
            Return _workbooks
        End Get
    End Property

    ''' <summary>The workbook most recently added.</summary>
    Public ReadOnly Property ActiveWorkbook As Workbook
        Get
            Return _workbooks.Open.Last()
        End Get
    End Property

    ''' <summary>The version, as Excel gives it.</summary>
    Public ReadOnly Property Version As String
        Get
            Return "16.0"
        End Get
    End Property

    ''' <summary>Set by the program; this stand-in never prompts.</summary>
    Public Property DisplayAlerts As Boolean = True

    ''' <summary>Closes every workbook, without saving it.</summary>
    Public Sub Quit()
        For Each book In _workbooks.Open
            book.Close()
        Next
    End Sub

End Class
