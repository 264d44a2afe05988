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

    Friend ReadOnly Property Target As IXLRange
        Get
            Return _range
        End Get
    End Property

    Private ReadOnly Property IsOneCell As Boolean
        Get
            Return _range.RangeAddress.FirstAddress.Equals(_range.RangeAddress.LastAddress)
        End Get
    End Property

    ''' <summary>
    ''' The value of a single cell (Nothing when empty), or a 1-based two-dimensional array for
    ''' more cells. Setting stores the value in every cell as given: text stays text and numbers,
    ''' dates and booleans keep their type; Nothing and DBNull empty the cells.
    ''' </summary>
    Public Property Value As Object
        Get
            If IsOneCell Then Return FromCell(_range.FirstCell().Value)
            Dim rows = _range.RowCount(), columns = _range.ColumnCount()
            Dim values = Array.CreateInstance(GetType(Object), New Integer() {rows, columns}, New Integer() {1, 1})
            For r = 1 To rows
                For c = 1 To columns
                    values.SetValue(FromCell(_range.Cell(r, c).Value), r, c)
                Next
            Next
            Return values
        End Get
        Set(value As Object)
            Dim cellValue = ToCell(value)
            If IsOneCell Then
                _range.FirstCell().Value = cellValue
            Else
                _range.Value = cellValue
            End If
        End Set
    End Property

    Private Shared Function ToCell(value As Object) As XLCellValue
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Blank.Value
        Return XLCellValue.FromObject(value, Globalization.CultureInfo.CurrentCulture)
    End Function

    Private Shared Function FromCell(value As XLCellValue) As Object
        Select Case value.Type
            Case XLDataType.Blank : Return Nothing
            Case XLDataType.Boolean : Return value.GetBoolean()
            Case XLDataType.Number : Return value.GetNumber()
            Case XLDataType.Text : Return value.GetText()
            Case XLDataType.DateTime : Return value.GetDateTime()
            Case XLDataType.TimeSpan : Return value.GetTimeSpan().TotalDays
            Case Else : Return value.ToString()
        End Select
    End Function

    ''' <summary>The number format code of the first cell; setting applies to every cell.</summary>
    Public Property NumberFormat As Object
        Get
            Dim format = _range.FirstCell().Style.NumberFormat
            If Not String.IsNullOrEmpty(format.Format) Then Return format.Format
            Return "General"
        End Get
        Set(value As Object)
            Dim code = If(value Is Nothing, "", Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
            If code = "" OrElse String.Equals(code, "General", StringComparison.OrdinalIgnoreCase) Then
                _range.Style.NumberFormat.NumberFormatId = 0
            Else
                _range.Style.NumberFormat.Format = code
            End If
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

    ''' <summary>The whole rows that this range spans.</summary>
    Public ReadOnly Property EntireRow As Range
        Get
            Dim address = _range.RangeAddress
            Return New Range(_sheet, _sheet.Range(address.FirstAddress.RowNumber, 1,
                                                  address.LastAddress.RowNumber, XLHelper.MaxColumnNumber))
        End Get
    End Property

    ''' <summary>
    ''' Fits the width of whole columns (or the height of whole rows) to their contents. A range
    ''' that is neither whole columns nor whole rows cannot be fitted.
    ''' </summary>
    Public Function AutoFit() As Object
        Dim address = _range.RangeAddress
        Dim first = address.FirstAddress, last = address.LastAddress
        If first.RowNumber = 1 AndAlso last.RowNumber = XLHelper.MaxRowNumber Then
            _sheet.Columns(first.ColumnNumber, last.ColumnNumber).AdjustToContents()
        ElseIf first.ColumnNumber = 1 AndAlso last.ColumnNumber = XLHelper.MaxColumnNumber Then
            _sheet.Rows(first.RowNumber, last.RowNumber).AdjustToContents()
        Else
            Throw New InvalidOperationException("AutoFit needs whole rows or whole columns.")
        End If
        Return True
    End Function

End Class

''' <summary>A range's fill.</summary>
Public Class Interior

    Private ReadOnly _range As IXLRange

    Friend Sub New(range As IXLRange)
        _range = range
    End Sub

    ''' <summary>
    ''' The solid fill colour. Reading gives an RGB number with red in the low byte (white when
    ''' there is no fill); setting takes such a number or a System.Drawing.Color.
    ''' </summary>
    Public Property Color As Object
        Get
            Dim fill = _range.FirstCell().Style.Fill
            If fill.PatternType = XLFillPatternValues.None Then Return CDbl(&HFFFFFF)
            Dim c = fill.BackgroundColor.Color
            Return CDbl(CInt(c.R) Or (CInt(c.G) << 8) Or (CInt(c.B) << 16))
        End Get
        Set(value As Object)
            Dim colour As XLColor
            If TypeOf value Is System.Drawing.Color Then
                colour = XLColor.FromColor(DirectCast(value, System.Drawing.Color))
            Else
                Dim number = Convert.ToInt32(value) And &HFFFFFF
                colour = XLColor.FromArgb(number And &HFF, (number >> 8) And &HFF, (number >> 16) And &HFF)
            End If
            _range.Style.Fill.PatternType = XLFillPatternValues.Solid
            _range.Style.Fill.BackgroundColor = colour
        End Set
    End Property

End Class

''' <summary>The borders of a range: its four edges and the lines between its cells.</summary>
Public Class Borders

    Private Const Hairline As Integer = 1
    Private Const Thin As Integer = 2
    Private Const Medium As Integer = -4138
    Private Const Thick As Integer = 4

    Private ReadOnly _range As IXLRange

    Friend Sub New(range As IXLRange)
        _range = range
    End Sub

    ''' <summary>
    ''' The line weight: 1 hairline, 2 thin, -4138 medium, 4 thick. Setting draws every edge and
    ''' every inside line at that weight.
    ''' </summary>
    Public Property Weight As Object
        Get
            Select Case _range.FirstCell().Style.Border.TopBorder
                Case XLBorderStyleValues.Hair : Return Hairline
                Case XLBorderStyleValues.Medium : Return Medium
                Case XLBorderStyleValues.Thick : Return Thick
                Case Else : Return Thin
            End Select
        End Get
        Set(value As Object)
            Dim style As XLBorderStyleValues
            Select Case Convert.ToInt32(value)
                Case Hairline : style = XLBorderStyleValues.Hair
                Case Thin : style = XLBorderStyleValues.Thin
                Case Medium : style = XLBorderStyleValues.Medium
                Case Thick : style = XLBorderStyleValues.Thick
                Case Else : Throw New ArgumentOutOfRangeException(NameOf(value), value, "Not a border weight.")
            End Select
            _range.Style.Border.OutsideBorder = style
            _range.Style.Border.InsideBorder = style
        End Set
    End Property

End Class
