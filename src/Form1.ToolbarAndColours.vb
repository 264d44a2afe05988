Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub savetoexcel()


        Try

            APP = CreateObject("Excel.Application")
            workbook = APP.Workbooks.Add
            worksheet = workbook.Sheets.Item(1)
            ToolStripProgressBar1.Style = ProgressBarStyle.Blocks


            ' Everything below reads dg, so it must refer to a grid after this call.
            pickshowngrid()

            Dim progress As Integer = 0
            Dim i As Integer = 1
            SaveFileDialog1.FileName = "Barcode" & Format(Date.Now, "dd_MM_yyyy_hh_mm_ss ")
            SaveFileDialog1.Filter = "excel files (*.xlsx)|.xlsx|(*.xls)|.xls|All files (*.*)|*.*"
            SaveFileDialog1.InitialDirectory = 0


            ' Versions above 11.9 are offered .xlsx. Older ones are offered only .xls. Val reads the
            ' version's decimal point whatever the culture.
            If Val(APP.VERSION) > 11.9 Then
                SaveFileDialog1.DefaultExt = ".xlsx"
                SaveFileDialog1.Filter = "excel files (*.xlsx)|.xlsx|(*.xls)|.xls|All files (*.*)|*.*"

            Else
                SaveFileDialog1.Filter = "excel files (*.xls)|.xls|All files (*.*)|*.*"
                SaveFileDialog1.DefaultExt = ".xls"
            End If

            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The maximum counts hidden columns too, because progress advances once per grid
                ' column whether or not it is exported.
                ToolStripProgressBar1.Maximum = dg.Columns.Count * dg.Rows.Count

                ToolStripProgressBar1.Visible = True
                ToolStripProgressBar1.Value = 0
                dg.UseWaitCursor = True
                Me.Focus()
                Me.Refresh()
                ' Refresh and the short pause let the progress bar and wait cursor paint before
                ' the loop blocks the UI thread.
                Threading.Thread.Sleep(100)

                progress = 0
                ' For a hidden grid nothing is written, but the empty workbook is still saved and
                ' opened.
                If dg.Visible Then

                    For intRow As Integer = 0 To dg.RowCount - 1
                        i = 0
                        For Each column As DataGridViewColumn In dg.Columns
                            progress = progress + 1
                            Try
                                ToolStripProgressBar1.Value = progress
                            Catch ex As Exception

                            End Try

                            If column.Visible Then

                                ' Row 1 holds the headers, so grid row 0 lands on sheet row 2. i
                                ' counts only visible columns, so hidden ones leave no gaps: the
                                ' third visible column goes to sheet column 3, wherever it sits in
                                ' the grid.
                                worksheet.Cells(intRow + 2, i + 1).value = dg.Rows(intRow).Cells(column.Index).Value
                                ' This format shows numeric codes as whole digits rather than in
                                ' exponent form.
                                worksheet.Cells(intRow + 2, i + 1).NumberFormat = "#0"
                                i = i + 1
                                ' i was just incremented, so it is now the 1-based sheet column of
                                ' the cell above. The header is rewritten for every data row,
                                ' always with the same text.
                                worksheet.Cells(1, i).value = column.HeaderText
                                worksheet.Cells(1, i).Interior.Color = System.Drawing.Color.LightGray

                            End If
                        Next

                    Next
                    worksheet.UsedRange.Borders.Weight = xlThin ' for set full borders

                End If
                Try
                    Try


                        ' Only columns A to Q are autofitted. Any visible columns after the
                        ' seventeenth keep their default width.
                        worksheet.Columns("A:Q").EntireColumn.Autofit()
                    Catch mm As Exception

                    End Try

                    Dim filename As String = System.IO.Path.GetFullPath(SaveFileDialog1.FileName)
                    ' The save dialog has already asked about overwriting, so Excel's own prompts
                    ' are turned off for SaveAs.
                    APP.DisplayAlerts = False
                    APP.ActiveWorkbook.SaveAs(Filename:=filename)
                    ' The workbook is closed and Excel quit before the COM references are
                    ' released.
                    workbook.Close()
                    APP.Quit()
                    releaseobject(APP)
                    releaseobject(workbook)
                    releaseobject(worksheet)

                    System.Diagnostics.Process.Start(filename)
                Catch saveex As Exception
                    MsgBox(saveex.ToString)
                End Try

            End If
            dg.UseWaitCursor = False
            ToolStripProgressBar1.Visible = False

        Catch ex As Exception
            dg.UseWaitCursor = False
            ToolStripProgressBar1.Visible = False
            MsgBox(ex.ToString)
        Finally
            ' Whatever happened above, the Excel started here is not left running: it is quit
            ' without prompts. After a save it is already quit and released; a failure of these
            ' calls is ignored.
            Try
                APP.DisplayAlerts = False
                APP.Quit()
            Catch quitex As Exception

            End Try
            releaseobject(APP)
        End Try

    End Sub
    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click

        pickshowngrid()
        Dim ts = New Text.StringBuilder
        If dg.Visible Then

            ' Hidden columns are included here, unlike in the Excel export.
            For Each column As System.Windows.Forms.DataGridViewColumn In dg.Columns
                ts.Append(column.HeaderText & vbTab)
            Next
            ts.Append(vbCrLf)
            For Each r As DataGridViewRow In dg.Rows
                For i As Integer = 0 To r.Cells.Count - 1

                    ts.Append(Convert.ToString(r.Cells(i).Value) & vbTab)

                Next
                ts.Append(vbCrLf)
            Next


        End If
        Clipboard.SetText(ts.ToString)
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click

        pickshowngrid()
        Dim ts = New Text.StringBuilder
        For Each column As DataGridViewColumn In dg.Columns
            ts.Append(column.HeaderText & vbTab)
        Next
        For Each r As DataGridViewRow In dg.Rows
            ' The line break comes before each row, so the header ends with a tab and the file has
            ' no trailing newline.
            ts.Append(vbCrLf)
            For Each cell As DataGridViewCell In r.Cells
                ' FormattedValue writes the text as shown in the grid. The copy routine writes raw
                ' Value instead.
                ts.Append(CStr(cell.FormattedValue) & vbTab)

            Next
        Next
        With Me.SaveFileDialog1
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .OverwritePrompt = True
            .FileName = "Barcode" & Format(Date.Now, "dd_MM_yyyy_hh_mm_ss ")
            .DefaultExt = "*.txt"
            .Filter = "(*.rtf)|*.rtf|(*.txt)|*.txt"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim fn As String = SaveFileDialog1.FileName

                My.Computer.FileSystem.WriteAllText(fn, ts.ToString, False)

                ' The open routine reads this path to preselect the folder, the file and the
                ' filter.
                My.Settings.lastsaved = fn
            End If
        End With

    End Sub

    ''' <summary>
    ''' obj is passed ByVal, so setting it to Nothing clears only this local copy, not the caller's
    ''' field.
    ''' </summary>
    Public Sub releaseobject(ByVal obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        End Try
    End Sub

    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        AboutBox1.ShowDialog()

    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click


        Try
            OpenFileDialog1.Filter = "(*.rtf)|*.rtf|(*.txt)|*.txt"
            ' FilterIndex is 1-based and follows the order of the filter string above.
            If My.Settings.lastsaved.EndsWith("rtf") Then
                OpenFileDialog1.FilterIndex = 1
            ElseIf My.Settings.lastsaved.EndsWith("txt") Then
                OpenFileDialog1.FilterIndex = 2
            End If
            If My.Computer.FileSystem.FileExists(My.Settings.lastsaved) Then
                OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.GetFileInfo(My.Settings.lastsaved).DirectoryName
                OpenFileDialog1.FileName = My.Computer.FileSystem.GetFileInfo(My.Settings.lastsaved).Name
            Else
                OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            End If

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim fn As String = OpenFileDialog1.FileName
                If My.Computer.FileSystem.FileExists(fn) Then
                    If OpenFileDialog1.FileName.EndsWith("rtf") Then
                        ' Files saved as .rtf hold plain tab-separated text, so they are loaded as
                        ' plain text.
                        RichTextBox1.LoadFile(fn, RichTextBoxStreamType.PlainText)
                    Else
                        RichTextBox1.Text = IO.File.ReadAllText(fn)
                    End If
                    ' Index 3 selects the fourth tab.
                    TabControl1.SelectedIndex = 3
                    Me.TabPage4.BringToFront()

                    RichTextBox1.Focus()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

        codeboo = False
        Label1.Text = String.Empty
        barcodedecode.Clear()
        buffer = String.Empty

        DataGridView1.Rows.Clear()
        bothscanners()

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        M1.Timer2()

    End Sub

    ''' <summary>
    ''' A right click turns the list into an editable box and shows Button1 to store the typed
    ''' entry.
    ''' </summary>
    Private Sub ComboBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox2.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            ComboBox2.DropDownStyle = ComboBoxStyle.Simple
            Button1.Visible = True
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Button1.Visible = False
        ' The typed text becomes the first column of the new country row.
        Me.DBBarDataSet.country.Rows.Add(ComboBox2.Text)
        ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Try
            Me.Validate()
            Me.BindingSource1.EndEdit()
            Me.CountryTableAdapter.Update(Me.DBBarDataSet.country)
            Me.DBBarDataSet.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Delete Then
            Me.BindingSource1.RemoveCurrent()
            Try
                Me.Validate()
                Me.BindingSource1.EndEdit()
                Me.CountryTableAdapter.Update(Me.DBBarDataSet.country)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Clicking the form leaves edit mode without saving the typed text.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

        If ComboBox2.DropDownStyle = ComboBoxStyle.Simple Then
            ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        End If
        If Button1.Visible Then
            Button1.Visible = False
        End If

    End Sub


    Public Sub DG2farby()

        Dim GStext As String = "GS1"
        Dim aliast As String = "alias1"
        Dim backcolor As Color

        pickshowngrid()

        Try
            ' The cloned column shares the type and settings of DataGridView4's first column.
            ' DisplayIndex 0 shows it leftmost.
            If DataGridView2.Columns.Contains("alias1") = False Then
                Dim cc As DataGridViewColumn = DataGridView4.Columns.Item(0).Clone
                With cc
                    .Name = "alias1"
                    .HeaderText = "alias"
                    .DisplayIndex = 0

                End With
                DataGridView2.Columns.Add(cc)

            End If

        Catch ex As Exception

        End Try

        ' The grid name decides which code column is matched and which alias column is filled.
        If dg.Name = DataGridView4.Name Then
            GStext = "GS4"
            aliast = "alias"
        ElseIf dg.Name = DataGridView2.Name Then
            GStext = "GS1"
            aliast = "alias1"
        End If

        ' Grids whose name contains "1" are never recoloured.
        If dg.Name.Contains("1") = False Then


            If dg.Columns.Count >= 2 Then
                If Not IsNothing(dg) Then
                    Dim indexer As Integer = 0
                    For Each row As DataGridViewRow In dg.Rows
                        Dim anon As Boolean = False

                        ' Every grid row is compared with every alias row. Column 0 holds the
                        ' code, column 1 the alias text and column 2 an HTML colour such as
                        ' "#FFCC00" or "Red".
                        For Each xa As DataRow In Dialog2.DBBarDataSet.GTINALIAS.Rows
                            Try

                                Dim gtin As String = Trim(CStr(row.Cells(GStext).Value))
                                ' Only the cell value is trimmed before the comparison. The stored
                                ' code must match it exactly, including case.
                                If xa.Item(0).Equals(gtin) Then
                                    Try
                                        dg.Rows(indexer).Cells(aliast).Value = (xa.Item(1))
                                    Catch ex As Exception
                                    End Try

                                    Try
                                        backcolor = ColorTranslator.FromHtml(xa.Item(2))


                                    Catch ex As Exception
                                        backcolor = Color.White
                                    End Try
                                    If IsNothing(backcolor) Then
                                        backcolor = Color.White
                                    End If
                                    dg.Rows(indexer).Cells(GStext).Style.BackColor = backcolor
                                    anon = True

                                End If
                            Catch ex As Exception

                            End Try
                            ' anon stays True once a match is found, so later alias rows that
                            ' don't match leave that colour in place. A row that matches no alias
                            ' ends up white.
                            If anon = False Then
                                dg.Rows(indexer).Cells(GStext).Style.BackColor = Color.White
                            End If
                        Next
                        indexer = indexer + 1
                    Next
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The whole grid is recoloured on every row insert, so the work grows with rows times aliases.
    ''' </summary>
    Private Sub DataGridView4_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView4.RowsAdded

        Try
            DG2farby()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        DG2farby()
    End Sub

    Private Sub UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UP.Click

        Form10.ShowDialog()

    End Sub


    Public Sub showcolumnindg4()
        ' This runs only once, because showc4boolean is set True at the end.
        If showc4boolean = False Then


            Dim nameofcolumns = New List(Of String)
            Dim c4 As Boolean = False
            ' Column names are stored separated by CrLf, so "Weight" & vbCrLf & "Lot" gives two
            ' names. A single name with no CrLf applies nothing.
            If My.Settings.showcolulmn.Contains(vbCrLf) Then
                c4 = True
                nameofcolumns.AddRange(Split(My.Settings.showcolulmn, vbCrLf))
            End If


            If c4 Then
                For Each dc As DataColumn In Me.DBBarDataSet.idata.Columns
                    ' SSCC and GS1 columns are never shown or hidden here.
                    If Not dc.ColumnName.Contains("SSCC") And Not dc.ColumnName.Contains("GS1") Then
                        If nameofcolumns.Contains(dc.ColumnName) Then

                            Try
                                ' A missing column throws here, and the catch adds it as a text
                                ' column.
                                DataGridView4.Columns.Item(dc.ColumnName).Visible = True
                            Catch ex As Exception
                                DataGridView4.Columns.Add(dc.ColumnName, dc.ColumnName)
                                DataGridView4.Columns.Item(dc.ColumnName).Visible = True
                                Continue For
                            End Try
                        Else
                            Try
                                DataGridView4.Columns.Item(dc.ColumnName).Visible = False
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                Next
            End If
            showc4boolean = True
        End If
    End Sub


End Class
