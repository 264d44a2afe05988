' Sets up the main form and fills its grids from the local database, and prints whichever grid is
' showing. Form1_Load lists serial ports, fills the dataset tables and then builds aliasdic from
' GTINALIAS. aliaslist must run after that fill because it reads the filled rows. The combo and
' date handlers copy matching idata rows into DataGridView4. PrintPage draws the grid one page per
' call and keeps its place between calls in the shared y and CurrentPage fields.
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Management
Imports System.Threading
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Public Sub autoinicom()
        Dim i As Integer
        ' Only ports not already listed are added, so calling this again never adds a port twice.
        For Each portName As String In My.Computer.Ports.SerialPortNames
            If Not Dialog2.ComboBox1.Items.Contains(portName) Then

                Dialog2.ComboBox1.Items.Add(portName)
            End If
        Next

        ' The saved setting is a list position, not a port name, so it only matches when the port
        ' order is unchanged.
        i = My.Settings.com

        ' -1 means no saved port. A saved index past the end of the list (a port since removed)
        ' selects nothing.
        If My.Settings.com > -1 AndAlso i < Dialog2.ComboBox1.Items.Count Then
            Dialog2.ComboBox1.SelectedIndex = i
        End If

    End Sub


    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The combo position is stored before the save so it is kept even when the save fails.
        My.Settings.cb2form1 = ComboBox2.SelectedIndex
        ' A failed save is reported but never blocks closing.
        Try
            ' Validate commits the grid cell being edited, EndEdit moves the pending
            ' BindingSource2 edit into the dataset, and Update then writes idata changes to the
            ' database; in any other order the last edit would not reach Update.
            Me.Validate()
            Me.BindingSource2.EndEdit()
            Me.IdataTableAdapter1.Update(Me.DBBarDataSet.idata)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mousepos = MousePosition.ToString
        DataGridView2.Columns.Clear()

        ' The port list is filled before com1open runs and before the saved index is needed.
        autoinicom()

        com1open()
        PageSetupDialog1.PageSettings.PaperSize.RawKind = PaperKind.A4
        PrintDocument1.DefaultPageSettings.PaperSize.RawKind = PaperKind.A4

        ini()
        ini2()
        tooltip1.SetToolTip(ComboBox2, "Add new: Click Mouse right button" & vbCrLf &
        "Delete select item and press delete key")


        Timer2.Enabled = True
        Timer2.Start()

        Me.CountryTableAdapter.Fill(Me.DBBarDataSet.country)
        Me.IdataTableAdapter1.Fill(Me.DBBarDataSet.idata)
        ' GTINALIAS is filled here because aliaslist, called at the end of this method, reads its
        ' rows.
        Dialog2.GTINALIASTableAdapter.Fill(Dialog2.DBBarDataSet.GTINALIAS)

        fdateTableAdapter.Fill(Me.DBBarDataSet.fdate)
        pocetspusteniTableAdapter.Fill(Me.DBBarDataSet.pocetspusteni)


        showcolumnindg2()
        um()
        s()
        cult()



        PageSetupDialog1.PageSettings.Landscape = True

        ' An unset interval is stored from the timer's designer value so the setting has a
        ' default; a set, numeric value replaces the timer's interval instead.
        If My.Settings.time1 = Nothing Then
            My.Settings.time1 = Timer1.Interval

        Else
            If IsNumeric(My.Settings.time1) Then
                Timer1.Interval = My.Settings.time1
            End If

        End If


        If My.Settings.time2 = Nothing Then
            My.Settings.time2 = Timer2.Interval

        Else
            If IsNumeric(My.Settings.time2) Then
                Timer2.Interval = My.Settings.time2
            End If

        End If


        ' time3 has no timer to take a default from, so it is only read when numeric and never
        ' written back.
        If IsNumeric(My.Settings.time3) = True Then
            time3 = My.Settings.time3
        End If

        If My.Settings.timebarcodeidle = Nothing Then
            My.Settings.timebarcodeidle = Timer4.Interval

        Else
            If IsNumeric(My.Settings.timebarcodeidle) Then
                Timer4.Interval = My.Settings.timebarcodeidle
            End If
        End If

        aliaslist()
        sortdg2()
    End Sub

    ''' <summary>
    ''' Rebuilds aliasdic from GTINALIAS, keyed by column 0 with column 1 as the value.
    ''' </summary>
    Public Sub aliaslist()
        aliasdic.Clear()
        Dim i As Integer = 0


        Dim s As String
        Dim s1 As String
        For Each r As DataRow In Dialog2.DBBarDataSet.GTINALIAS.Rows
            ' Until column 0 is read, the key is the row's position as text. A row whose column 0
            ' cannot be read as a string, such as a DBNull, keeps that key, so the third such row
            ' gets the key "2".
            s1 = i
            s = ""
            i += 1
            Try
                s1 = r(0)
            Catch ex As Exception

            End Try

            ' An unreadable column 1 leaves the alias as an empty string rather than skipping the
            ' row.
            Try
                s = r(1)
            Catch ex As Exception

            End Try

            aliasdic.Add(s1, s)
        Next

    End Sub

    Public Sub addDG4aliascollumn()

        If Not DataGridView4.Columns.Contains("alias") Then
            ' Cloning column 0 gives the new column the same cell type and style. It is added last
            ' in the collection but shown first.
            Dim w As DataGridViewColumn = DataGridView4.Columns.Item(0).Clone

            With w
                .Name = "alias"
                .HeaderText = "alias"
                .DisplayIndex = 0
            End With
            DataGridView4.Columns.Add(w)
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        showcolumnindg4()
        Try
            ' Clearing can throw while the grid is bound or editing; the error is ignored and the
            ' fill goes on.
            DataGridView4.Rows.Clear()
        Catch ex As Exception

        End Try


        Try
            If DBBarDataSet.Tables.Count > 0 Then
                addDG4aliascollumn()

                Dim s1 As String
                Dim s As String
                If ComboBox1.SelectedIndex >= 0 Then

                    ' Column 1 of the row the combo shows is the key looked up in aliasdic. The combo
                    ' leaves out rows deleted but not yet saved, so its index is not an idata row
                    ' index.
                    s1 = CType(ComboBox1.SelectedItem, DataRowView).Item(1)
                    s = ""
                    If aliasdic.ContainsKey(s1) Then
                        s = aliasdic(s1)
                    End If

                    For Each r As DataRow In DBBarDataSet.idata.Rows

                        ' Deleted rows are skipped because reading a field of a deleted row
                        ' throws.
                        If r.RowState <> DataRowState.Deleted AndAlso r("SSCC").Equals(ComboBox1.Text) Then
                            ' Row values are followed by the alias, so the alias lands in the last
                            ' column, where addDG4aliascollumn put it.
                            Dim arr As New ArrayList

                            arr.AddRange(r.ItemArray)
                            arr.Add(s)

                            DataGridView4.Rows.Add(arr.ToArray)

                        End If

                    Next
                End If

            End If


        Catch ex As Exception

        End Try
        Call dg4gs1filterload()

    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        If ComboBox1.SelectedIndex < 0 Then
            Try


                ' Typed text that exactly matches an item selects it. With no match the index
                ' becomes -1 and the text stays, shown in dark blue.
                ComboBox1.SelectedIndex = ComboBox1.FindStringExact(ComboBox1.Text)
                ComboBox1.ForeColor = Color.DarkBlue

            Catch ex As Exception


            End Try


        Else
            ComboBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Try

            ' SelectedValue can fail to convert while the combo is still being bound; krajina then
            ' keeps its last value.
            krajina = ComboBox2.SelectedValue

        Catch ex As Exception

        End Try


    End Sub

    Public Sub addcolumn(ByVal columnname As String)

        Try
            Using con As New SqlCeConnection("Data Source=" & Application.StartupPath & "\DB2.sdf;Password=DB_PASSWORD_PLACEHOLDER;Persist Security Info=True")
                ' Brackets around the typed name are removed and any inner ] is doubled before the
                ' name is wrapped again, so " [Weight] " becomes [Weight] and Lot]A becomes
                ' [Lot]]A].
                Dim colname As String = "[" & Trim(columnname).Trim("["c, "]"c).Replace("]", "]]") & "]"
                Dim com As New SqlCeCommand("ALTER TABLE idata ADD " & colname & " nvarchar(100) NULL;", con)

                con.Open()
                com.ExecuteNonQuery()

            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Public Sub delcolumn(ByVal columnname As String)

        Try
            Using con As New SqlCeConnection("Data Source=" & Application.StartupPath & "\DB2.sdf;Password=DB_PASSWORD_PLACEHOLDER;Persist Security Info=True")
                ' The same quoting as addcolumn is used, so a name added there can be dropped here
                ' with the same input.
                Dim colname As String = "[" & Trim(columnname).Trim("["c, "]"c).Replace("]", "]]") & "]"
                Dim com As New SqlCeCommand("ALTER TABLE idata DROP " & colname, con)

                con.Open()
                com.ExecuteNonQuery()

            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged


        Try
            ' Two-digit day and month and a four-digit year, each followed by a dot and space. It
            ' must match how Date values print, because rows are matched by text prefix and any
            ' time part after it is ignored.
            datemoj = Format(DateTimePicker1.Value.Date, "dd. MM. yyyy")

            DataGridView4.Rows.Clear()
            addDG4aliascollumn()

            For Each r As DataRow In DBBarDataSet.idata.Rows
                If r.RowState <> DataRowState.Deleted AndAlso r("Date").ToString.StartsWith(datemoj) Then
                    ' Only the row values are added, so the alias column stays empty in this view.
                    DataGridView4.Rows.Add(r.ItemArray)

                End If

            Next
        Catch ex As Exception

        End Try


        Call dg4gs1filterload()
    End Sub


    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripButton.Click

        PrintDialog1.Document = PrintDocument1
        PrintPreviewDialog1.Document = PrintDocument1

        ' The preview renders every page first. The last page resets y and CurrentPage, so the
        ' real print also starts at the first row.
        CurrentPage = 0

        If PrintPreviewDialog1.ShowDialog = DialogResult.OK Then

            If PrintDialog1.ShowDialog = DialogResult.OK Then

                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintDocument1.Print()

            End If
        End If
    End Sub

    Private Sub PrintDocument1_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings
        pickshowngrid()

        Dim sizeTable As Integer

        ' Only row 0's cell widths are summed; an empty grid throws on each column and adds
        ' nothing.
        For Each col As DataGridViewColumn In dg.Columns

            If col.Visible Then
                Try
                    sizeTable += dg.Rows(0).Cells(col.Index).Size.Width
                Catch ex As Exception

                End Try
            End If

        Next
        ' Sizes are in hundredths of an inch, with 150 allowed for margins. On A4 (827 by 1169), a
        ' 700-wide table gives 850, which turns the page to landscape, and a 1200-wide table is
        ' also wider than the height, which asks for size 9.
        If sizeTable + 150 > e.PageSettings.PaperSize.Width Then
            e.PageSettings.Landscape = True
            If sizeTable > e.PageSettings.PaperSize.Height Then

                fontA = New Font(fontA.FontFamily, 9)
            End If

        End If

    End Sub

    Private Sub pickshowngrid()
        ' The font family comes from dg as it stood before this call chose a grid. Grids are tried
        ' in the order 1, 2, 4, and if none is visible dg is left unchanged.
        fontA = dg.DefaultCellStyle.Font
        If DataGridView1.Visible = True Then
            dg = DataGridView1
        ElseIf DataGridView2.Visible = True Then
            dg = DataGridView2
        ElseIf DataGridView4.Visible = True Then
            dg = DataGridView4

        End If
        fontA = New Font(fontA.FontFamily, 12)


    End Sub



    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        pickshowngrid()

        Dim ppRowHeightB As Single
        Dim Po, PoL As Int32
        Dim p As PointF
        Dim rowHeight, colWidth As Integer

        Try
            e.Graphics.DrawRectangle(Pens.Black, e.MarginBounds.X, e.MarginBounds.Y, e.MarginBounds.Width, e.MarginBounds.Height)

            Dim boundsF As New StringFormat(StringFormatFlags.LineLimit)
            boundsF.LineAlignment = StringAlignment.Center
            boundsF.Trimming = StringTrimming.EllipsisCharacter


            Dim sx As Integer
            Dim ssx As Single = e.MarginBounds.Left
            Dim ssy As Single = e.MarginBounds.Top


            Dim g As Graphics = CreateGraphics()
            sx = CInt(g.DpiX)
            g.Dispose()

            ' One pixel of padding and a ten-pixel border, both scaled by screen DPI over 96; at
            ' 144 DPI they become 1.5 and 15.
            Dim pageMargins As Single = CSng(1 * (sx / 96))
            ppRowHeightB = 1 * (10 * (sx / 96)) ' Border size

            PoL = 0
            Dim rowCount As Integer
            Dim columnCount As Integer = 0
            ' The first row that does not fit on this page; every column stops there.
            Dim nextrow As Integer = dg.Rows.Count


            ' The page number, counted from 0, and the print time are drawn in the bottom margin.
            e.Graphics.DrawString(CurrentPage, fontA, Brushes.Black, CInt(e.MarginBounds.Width / 2), e.MarginBounds.Bottom)
            e.Graphics.DrawString(Date.Now, fontA, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Bottom)


            rowHeight = dg.TopLeftHeaderCell.Size.Height

            p = New PointF()

            For Each col As DataGridViewColumn In dg.Columns
                If col.Visible Then
                    ' columnCount is increased for hidden columns too, so it stays equal to the
                    ' column's index in the row's cells.
                    colWidth = dg.Rows(0).Cells(columnCount).Size.Width

                    Try

                        p = e.Graphics.MeasureString(dg.Rows(0).Cells(columnCount).Value, fontA, 10000).ToPointF

                    Catch ex As Exception

                    End Try

                    ' Each column is as wide as its row-0 text or its header, whichever is wider.
                    ' Every row uses one height: the header height or the row-0 text height,
                    ' whichever is larger.
                    colWidth = Math.Max(p.X, col.HeaderCell.Size.Width) + pageMargins


                    If p.Y < rowHeight Then
                        Po = rowHeight
                    Else
                        Po = p.Y
                    End If


                    Dim MR As New Rectangle(CInt(ssx + PoL), CInt(ssy), colWidth, CInt(Po + ppRowHeightB))
                    e.Graphics.FillRectangle(Brushes.LightSlateGray, MR)
                    e.Graphics.DrawRectangle(Pens.Black, MR)
                    e.Graphics.DrawString(col.HeaderText, fontA, Brushes.Black, MR, boundsF)
                    PoL += colWidth

                    Dim cellRect As Rectangle = MR

                    ' Each column is drawn top to bottom from row y before the next column starts.
                    For rowCount = y To dg.Rows.Count - 1
                        Dim cell As DataGridViewCell = dg.Rows(rowCount).Cells(columnCount)

                        cellRect.Y += (Po + ppRowHeightB)
                        ' A cell that would cross the bottom margin goes to the next page.
                        If e.MarginBounds.Bottom <= cellRect.Bottom OrElse rowCount >= nextrow Then
                            ' Taking the minimum makes every column stop at the same row. If the
                            ' first column fits rows 0 to 29 of 40, nextrow becomes 30, later
                            ' columns stop there, and the next page starts at 30.
                            nextrow = Math.Min(nextrow, rowCount)
                            Exit For
                        End If
                        e.Graphics.DrawRectangle(Pens.Black, cellRect)
                        e.Graphics.DrawString(cell.FormattedValue, fontA, Brushes.Black, cellRect, boundsF)
                    Next
                End If

                columnCount += 1

            Next

            ' The next page goes on from the first row left out; after the last page the next print
            ' starts again from the first row and page.
            If nextrow < dg.Rows.Count Then
                y = nextrow
                CurrentPage += 1
                e.HasMorePages = True
            Else
                y = 0
                CurrentPage = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' Margins of 20 hundredths of an inch are set before the dialog opens and reach the
        ' document only when it is confirmed with OK.
        PageSetupDialog1.PageSettings.Margins.Left = 20
        PageSetupDialog1.PageSettings.Margins.Right = 20
        PageSetupDialog1.PageSettings.Margins.Top = 20
        PageSetupDialog1.PageSettings.Margins.Bottom = 20

        If PageSetupDialog1.ShowDialog = DialogResult.OK Then

            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings

        End If
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dialog2.ShowDialog()
    End Sub


    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' BeginInvoke queues savetoexcel on the UI thread to run after this click handler returns.
        Me.BeginInvoke(New MethodInvoker(AddressOf savetoexcel))


    End Sub


End Class
