' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono: the workbooks, a workbook and its sheets.
Imports System.Collections.Generic
Imports System.IO
Imports ClosedXML.Excel

''' <summary>The application's open workbooks.</summary>
Public Class Workbooks

    Private ReadOnly _open As New List(Of Workbook)

    ''' <summary>Adds a new workbook with one empty sheet named Sheet1 and returns it.</summary>
    Public Function Add() As Workbook
        Dim book As New Workbook(Me)
        _open.Add(book)
        Return book
    End Function

    Friend Function Last() As Workbook
        If _open.Count = 0 Then Return Nothing
        Return _open(_open.Count - 1)
    End Function

    Friend Sub Remove(book As Workbook)
        _open.Remove(book)
    End Sub

    Friend Sub CloseAll()
        For Each book In _open.ToArray()
            book.Close()
        Next
    End Sub

End Class

''' <summary>A workbook, held as a ClosedXML workbook until it is saved.</summary>
Public Class Workbook

    Private ReadOnly _owner As Workbooks
    Private _book As XLWorkbook
    Private ReadOnly _sheets As Sheets

    Friend Sub New(owner As Workbooks)
        _owner = owner
        _book = New XLWorkbook()
        _book.Worksheets.Add("Sheet1")
        _sheets = New Sheets(Me)
    End Sub

    Friend ReadOnly Property Book As XLWorkbook
        Get
            If _book Is Nothing Then Throw New InvalidOperationException("The workbook is closed.")
            Return _book
        End Get
    End Property

    Public ReadOnly Property Sheets As Sheets
        Get
            Return _sheets
        End Get
    End Property

    ''' <summary>
    ''' Writes the workbook as an .xlsx file at Filename, replacing any file there. The file is
    ''' written whatever its extension says.
    ''' </summary>
    Public Sub SaveAs(Filename As String)
        If String.IsNullOrEmpty(Filename) Then Throw New ArgumentException("No file name was given.", NameOf(Filename))
        Dim path = System.IO.Path.GetFullPath(Filename)
        Using buffer As New MemoryStream()
            Book.SaveAs(buffer)
            File.WriteAllBytes(path, buffer.ToArray())
        End Using
    End Sub

    ''' <summary>Closes the workbook without saving it.</summary>
    Public Sub Close(Optional SaveChanges As Object = Nothing)
        If _book IsNot Nothing Then
            _book.Dispose()
            _book = Nothing
        End If
        _owner.Remove(Me)
    End Sub

End Class

''' <summary>A workbook's sheets.</summary>
Public Class Sheets

    Private ReadOnly _workbook As Workbook

    Friend Sub New(workbook As Workbook)
        _workbook = workbook
    End Sub

    ''' <summary>The sheet at a 1-based position.</summary>
    Default Public ReadOnly Property Item(Index As Object) As Worksheet
        Get
            Return New Worksheet(_workbook.Book.Worksheet(Convert.ToInt32(Index)))
        End Get
    End Property

End Class
