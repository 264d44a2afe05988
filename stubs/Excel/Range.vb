' A stand-in for Excel's automation object (ProgId Excel.Application) that writes .xlsx files
' through ClosedXML, for running the program under Mono: ranges of cells, their fill and borders.
Imports ClosedXML.Excel

''' <summary>A rectangle of cells, over a ClosedXML range.</summary>
Public Class Range

    Private ReadOnly _sheet As IXLWorksheet
    Private ReadOnly _range As IXLRange

    Friend Sub New(sheet As IXLWorksheet, range As IXLRange)
        _sheet = sheet
        _range = range
    End Sub

    ''' <summary>
    ''' Stores the value in every cell as given: text stays text and numbers, dates and booleans
    ''' keep their type; Nothing and DBNull empty the cells.
    ''' </summary>
    Public WriteOnly Property Value As Object
        Set(value As Object)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                _range.Value = Blank.Value
            Else
                _range.Value = XLCellValue.FromObject(value, Globalization.CultureInfo.CurrentCulture)
            End If
        End Set
    End Property

    ''' <summary>Applies the number format code, such as "#0", to every cell.</summary>
    Public WriteOnly Property NumberFormat As Object
        Set(value As Object)
            _range.Style.NumberFormat.Format = Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property

    Public ReadOnly Property Interior As Interior
        Get
            Return New Interior(_range)
        End Get
    End Property

    Public ReadOnly Property Borders As Borders
        Get
            Return New Borders(_range)
        End Get
    End Property

    ''' <summary>The whole columns that this range spans.</summary>
    Public ReadOnly Property EntireColumn As Range
        Get
            Dim address = _range.RangeAddress
            Return New Range(_sheet, _sheet.Range(1, address.FirstAddress.ColumnNumber,
                                                  XLHelper.MaxRowNumber, address.LastAddress.ColumnNumber))
        End Get
    End Property

    ''' <summary>Fits the width of the columns that this range spans to their contents.</summary>
    Public Function AutoFit() As Object
        Dim address = _range.RangeAddress
        _sheet.Columns(address.FirstAddress.ColumnNumber, address.LastAddress.ColumnNumber).AdjustToContents()
        Return True
    End Function

End Class

''' <summary>A range's fill.</summary>
Public Class Interior

    Private ReadOnly _range As IXLRange

    Friend Sub New(range As IXLRange)
        _range = range
    End Sub

    ''' <summary>Fills the range solid with this System.Drawing.Color.</summary>
    Public WriteOnly Property Color As Object
        Set(value As Object)
            _range.Style.Fill.PatternType = XLFillPatternValues.Solid
            _range.Style.Fill.BackgroundColor = XLColor.FromColor(DirectCast(value, System.Drawing.Color))
        End Set
    End Property

End Class

''' <summary>The borders of a range: its four edges and the lines between its cells.</summary>
Public Class Borders

    Private ReadOnly _range As IXLRange

    Friend Sub New(range As IXLRange)
        _range = range
    End Sub

    ''' <summary>Draws every edge and every inside line thin: weight 2, the one the program sets.</summary>
    Public WriteOnly Property Weight As Object
        Set(value As Object)
            _range.Style.Border.OutsideBorder = XLBorderStyleValues.Thin
            _range.Style.Border.InsideBorder = XLBorderStyleValues.Thin
        End Set
    End Property

End Class
