' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono: a worksheet.
Imports ClosedXML.Excel

''' <summary>A worksheet, over a ClosedXML worksheet.</summary>
Public Class Worksheet

    Private ReadOnly _sheet As IXLWorksheet

    Friend Sub New(sheet As IXLWorksheet)
        _sheet = sheet
    End Sub

    Public Property Name As String
        Get
            Return _sheet.Name
        End Get
        Set(value As String)
            _sheet.Name = value
        End Set
    End Property

    ''' <summary>The cell at a 1-based row and column, or every cell when none is given.</summary>
    Public ReadOnly Property Cells(Optional RowIndex As Object = Nothing, Optional ColumnIndex As Object = Nothing) As Range
        Get
            If RowIndex Is Nothing AndAlso ColumnIndex Is Nothing Then
                Return New Range(_sheet, _sheet.Range(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber))
            End If
            Dim row = Convert.ToInt32(RowIndex)
            Dim column = If(ColumnIndex Is Nothing, 1, ColumnNumber(ColumnIndex))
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

    ''' <summary>
    ''' Whole columns: a letter span such as "A:Q", one letter such as "C", or a 1-based number;
    ''' every column when none is given.
    ''' </summary>
    Public ReadOnly Property Columns(Optional Index As Object = Nothing) As Range
        Get
            Dim first = 1, last = XLHelper.MaxColumnNumber
            If Index IsNot Nothing Then
                Dim spec = TryCast(Index, String)
                If spec Is Nothing Then
                    first = Convert.ToInt32(Index)
                    last = first
                Else
                    Dim parts = spec.Split(":"c)
                    first = ColumnNumber(parts(0).Trim())
                    last = If(parts.Length > 1, ColumnNumber(parts(1).Trim()), first)
                End If
            End If
            Return New Range(_sheet, _sheet.Range(1, first, XLHelper.MaxRowNumber, last))
        End Get
    End Property

    Private Shared Function ColumnNumber(column As Object) As Integer
        Dim letters = TryCast(column, String)
        If letters Is Nothing Then Return Convert.ToInt32(column)
        Return XLHelper.GetColumnNumberFromLetter(letters)
    End Function

End Class
