' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono: a worksheet.
Imports ClosedXML.Excel

''' <summary>A worksheet, over a ClosedXML worksheet.</summary>
Public Class Worksheet

    Private ReadOnly _sheet As IXLWorksheet

    Friend Sub New(sheet As IXLWorksheet)
        _sheet = sheet
    End Sub

    ''' <summary>The cell at a 1-based row and column.</summary>
    Public ReadOnly Property Cells(RowIndex As Object, ColumnIndex As Object) As Range
        Get
            Dim row = Convert.ToInt32(RowIndex), column = Convert.ToInt32(ColumnIndex)
            Return New Range(_sheet, _sheet.Range(row, column, row, column))
        End Get
    End Property

    ''' <summary>
    ''' The range from the first to the last row and column that hold a value or a format, or A1
    ''' when the sheet is empty.
    ''' </summary>
    Public ReadOnly Property UsedRange As Range
        Get
            Dim used = _sheet.RangeUsed(XLCellsUsedOptions.All)
            If used Is Nothing Then used = _sheet.Range(1, 1, 1, 1)
            Return New Range(_sheet, used)
        End Get
    End Property

    ''' <summary>Whole columns, from a letter span such as "A:Q".</summary>
    Public ReadOnly Property Columns(Index As String) As Range
        Get
            Dim letters = Index.Split(":"c)
            Dim first = XLHelper.GetColumnNumberFromLetter(letters(0).Trim())
            Dim last = XLHelper.GetColumnNumberFromLetter(letters(letters.Length - 1).Trim())
            Return New Range(_sheet, _sheet.Range(1, first, XLHelper.MaxRowNumber, last))
        End Get
    End Property

End Class
