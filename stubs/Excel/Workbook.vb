' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono: the workbooks, a workbook and its sheets.
Imports System.IO
Imports ClosedXML.Excel

''' <summary>The application's workbooks.</summary>
Public Class Workbooks

    Friend ReadOnly Open As New List(Of Workbook)

    ''' <summary>Adds a new workbook with one empty sheet named Sheet1 and returns it.</summary>
    Public Function Add() As Workbook
        Dim book As New Workbook()
        Open.Add(book)
        Return book
    End Function

End Class

''' <summary>A workbook, held as a ClosedXML workbook until it is saved.</summary>
Public Class Workbook

    Private _book As New XLWorkbook()

    Friend Sub New()
        _book.Worksheets.Add("Sheet1")
    End Sub

    Public ReadOnly Property Sheets As Sheets
        Get
            Return New Sheets(_book)
        End Get
    End Property

    ''' <summary>
    ''' Writes the workbook as an .xlsx file at Filename, replacing any file there. The file is
    ''' written whatever its extension says.
    ''' </summary>
    Public Sub SaveAs(Filename As String)
        Dim path = System.IO.Path.GetFullPath(Filename)
        Using buffer As New MemoryStream()
            _book.SaveAs(buffer)
            File.WriteAllBytes(path, buffer.ToArray())
        End Using
    End Sub

    ''' <summary>Closes the workbook without saving it.</summary>
    Public Sub Close()
        If _book IsNot Nothing Then
            _book.Dispose()
            _book = Nothing
        End If
    End Sub

End Class

''' <summary>A workbook's sheets.</summary>
Public Class Sheets

    Private ReadOnly _book As XLWorkbook

    Friend Sub New(book As XLWorkbook)
        _book = book
    End Sub

    ''' <summary>The sheet at a 1-based position.</summary>
    Default Public ReadOnly Property Item(Index As Object) As Worksheet
        Get
            Return New Worksheet(_book.Worksheet(Convert.ToInt32(Index)))
        End Get
    End Property

End Class
