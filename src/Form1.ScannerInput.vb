Imports System.IO.Ports
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Public Sub showcolumnindg2()
        If Not showc2boolean Then
            Dim listshowcol As New List(Of String)
            Dim selectedtext As Boolean = False
            ' The setting is a CrLf-separated list of column names. Without any CrLf it is reset
            ' to the default three columns.
            If My.Settings.showcolulmn.Contains(vbCrLf) Then
                selectedtext = True
                listshowcol.AddRange(Split(My.Settings.showcolulmn, vbCrLf))
            Else
                My.Settings.showcolulmn = "SSCC" & vbCrLf & "GS1" & vbCrLf & "Date" & vbCrLf
                listshowcol.AddRange(Split(My.Settings.showcolulmn, vbCrLf))
            End If

            Dim j As Integer = 0
            For Each itemdt As DataColumn In DBBarDataSet.idata.Columns
                If listshowcol.Contains(itemdt.ColumnName) Then
                    ' Grid column names are the data column names with spaces, brackets, commas,
                    ' dots and hyphens removed, e.g. "Pallet No." becomes "PalletNo".
                    Dim textformater = itemdt.ColumnName.Replace(" ", "").Replace("(", "").Replace(")", "").Replace(",", "").Replace(".", "").Replace("-", "")
                    If DataGridView2.Columns.Contains(textformater) Then
                        DataGridView2.Columns.Item(textformater).Visible = True
                    ElseIf DataGridView2.Columns.Count > 0 Then
                        ' Cloning column 0 keeps its cell type and style for the new column.
                        Dim c As DataGridViewColumn = CType(DataGridView2.Columns(0).Clone(), DataGridViewColumn)
                        With c
                            .Name = textformater
                            .HeaderText = itemdt.ColumnName
                            .DataPropertyName = itemdt.ColumnName
                        End With
                        ' j matches the column ordinal. The column is inserted at that position
                        ' only while it lies inside the grid; otherwise it is appended.
                        If j < DataGridView2.Columns.Count - 1 Then
                            DataGridView2.Columns.Insert(itemdt.Ordinal, c)
                        Else
                            DataGridView2.Columns.Add(textformater, itemdt.ColumnName)
                            DataGridView2.Columns.Item(DataGridView2.Columns.Count - 1).DataPropertyName = itemdt.ColumnName
                        End If

                    Else
                        DataGridView2.Columns.Add(textformater, itemdt.ColumnName)
                        DataGridView2.Columns.Item(DataGridView2.Columns.Count - 1).DataPropertyName = itemdt.ColumnName
                    End If

                Else
                    Dim textformaterf = itemdt.ColumnName.Replace(" ", "").Replace("(", "").Replace(")", "").Replace(",", "").Replace(".", "").Replace("-", "")
                    If DataGridView2.Columns.Contains(textformaterf) Then
                        DataGridView2.Columns.Item(textformaterf).Visible = False
                    End If
                End If
                j = j + 1
            Next
            showc2boolean = True
        End If

        DG2farby()

    End Sub
    Public Sub com1open()
        If My.Settings.usecom Then
            Try
                ' The port is closed first because PortName cannot be changed while the port is
                ' open.
                SerialPort1.Close()
                com = Dialog2.ComboBox1.Text
                SerialPort1.PortName = com
                SerialPort1.Open()
            Catch ex As Exception
                Dialog2.Label9.Text = ex.ToString
            End Try
            ' The pin states throw when the port failed to open; those errors are ignored.
            Try
                If SerialPort1.CtsHolding = True Then Dialog2.RadioButton1.Checked = True
                If SerialPort1.DtrEnable = True Then Dialog2.CheckBox4.CheckState = CheckState.Checked
                If SerialPort1.DsrHolding = True Then Dialog2.RadioButton2.Checked = True
            Catch ex As Exception

            End Try
            If SerialPort1.IsOpen Then Dialog2.Label0.ForeColor = Color.Green
            Dialog2.checkcomport()
        Else
            Try
                SerialPort1.Close()
            Catch ex As Exception

            End Try
        End If


    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim sBuffer As New StringBuilder
        If Dialog2.CheckBox3.CheckState = CheckState.Unchecked Then
            ' AppendLine ends the buffer with a line break, so the check below passes for every
            ' read. Each DataReceived event is decoded and added as its own row, even when it
            ' holds only part of a barcode.
            sBuffer.AppendLine(SerialPort1.ReadExisting) ' Append received data to the Buffer 
        ElseIf Dialog2.CheckBox3.CheckState = CheckState.Checked Then
            ' Every byte waiting is stored as its decimal text on a line of its own, e.g. byte 65
            ' becomes "65".
            Do
                sBuffer.AppendLine(CStr(SerialPort1.ReadByte))
            Loop While SerialPort1.BytesToRead > 0
        End If
        If sBuffer.ToString.Contains(vbCrLf) = True Then 'new line received: process buffer

            Dim strings() As String = Split(sBuffer.ToString, vbCrLf)
            ' Short replies are taken as plain text; longer ones are read as numeric lines that
            ' encode characters.
            If strings.Length > 3 Then

                Dim codepart1 As String = String.Empty
                Dim codepart2 As String = String.Empty
                Dim first As Boolean = False
                For Each it In strings
                    If IsNumeric(it) Then
                        ' A pair starts at a 0 token; the next two numeric tokens, zeros included,
                        ' are joined into one character code, e.g. "0","6","5" gives Chr(65) =
                        ' "A".
                        If CInt(it).Equals(0) And Not first Then
                            first = True
                        ElseIf first Then
                            If codepart1 = String.Empty Then
                                codepart1 = it
                            Else
                                codepart2 = it
                                first = False
                                barcodedecode.Append(Chr(CInt(codepart1 & codepart2)))
                                codepart1 = String.Empty
                                codepart2 = String.Empty
                            End If
                        End If
                    End If

                Next
            Else
                Dim itr As String = Trim(sBuffer.ToString).Replace(vbCr, "").Replace(vbLf, "") 'reprezentuje prijaty kod
                barcodedecode.Append(itr)
            End If
        End If  'ak nieje \r\n
        ' Called after every read, even when nothing was decoded; the clear must come after it so
        ' the row still gets the text.
        delegateaddrow()
        barcodedecode.Clear()

    End Sub
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        TableLayoutPanel3.Height = Me.Height - Me.TableLayoutPanel4.Height - 20
        TableLayoutPanel3.Width = Me.Width - 10
        TabControl1.Height = TableLayoutPanel3.Height - TableLayoutPanel4.Height
        TabControl1.Width = Me.Width - 10
        Me.TableLayoutPanel1.Width = TabControl1.Width
        Me.TableLayoutPanel1.Height = TabControl1.Height - 40
    End Sub
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Focus only moves to TextBox1 after the mouse has stayed still for one tick, so
            ' scanner keystrokes land there. RadioButton1 shows whether focus was gained; if not,
            ' the timer keeps retrying.
            If mousepos = MousePosition.ToString Then
                Me.ActiveControl = Me.TextBox1
                Timer4.Stop()
                Timer4.Enabled = False
                If TextBox1.Focused = True Then
                    Me.RadioButton1.Checked = True
                Else
                    Me.RadioButton1.Checked = False
                    Timer4.Enabled = True
                End If
            Else
                Timer4.Enabled = True
                Timer4.Stop()
                Timer4.Start()
                mousepos = MousePosition.ToString
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        timestop = Environment.TickCount
        timestart = Environment.TickCount
        ' Each new keystroke stops Timer5, so it only fires once the input has gone quiet and the
        ' whole scan is in the box.
        Timer5.Stop()
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        ' KeyPress reset timestart, so this measures how long the key took to come up. Only fast
        ' scanner keystrokes, under 100 ms, start Timer5. Slower keys, such as typing by hand,
        ' drop their character again.
        timestop = Environment.TickCount
        If timestop - timestart < 100 Then
            Timer5.Enabled = True
            Timer5.Start()
        Else
            Dim t As String = TextBox1.Text
            If t.Length > 0 Then
                TextBox1.Text = t.Remove(t.Length - 1)
            End If
        End If
    End Sub
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        Timer5.Stop()
        ' The whole text box is taken as one scan and emptied, ready for the next one.
        barcodedecode.Clear()
        barcodedecode.Append(Trim(TextBox1.Text))
        TextBox1.Clear()

        delegateaddrow()
    End Sub

    Private Sub form1_Layout(sender As Object, e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        Try
            bothscanners()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        M1.dg4gs1filterexecute()
    End Sub

    Private Sub DataGridView2_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles DataGridView2.UserDeletingRow
        ' Any answer other than Yes keeps the row.
        If MessageBox.Show("Are you sure?", "Deleting", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Hands the collected barcodedecode to handlebarcode() on the UI thread. Invoke waits until
    ''' handlebarcode() has run, so the callers may clear barcodedecode as soon as this returns.
    ''' </summary>
    Public Sub delegateaddrow()
        Me.Invoke(New MethodInvoker(AddressOf handlebarcode))
    End Sub

    Private Sub data1addsscc()
        DataGridView1.Rows.Add("00", array(0, 0), Trim(barcodedecode.ToString).Substring(2))
    End Sub

    Private Sub data1addcodes()
        DataGridView1.Rows.Add(codebg, array(codebg, 0), restcodebg)
    End Sub

    Private Sub krajinacb2()
        krajina = ComboBox2.SelectedValue
    End Sub

    ''' <summary>
    ''' The first character is the number of decimals in the rest (GS1 310n-393n): "3000500" gives
    ''' "0.500", "2123456" gives "1234.56".
    ''' </summary>
    Function convertdecimalplace(ByVal s As String) As String
        Dim decimals As Integer = CInt(s.Substring(0, 1))
        Dim digits As String = s.Substring(1).TrimStart("0"c).PadLeft(decimals + 1, "0"c)
        If decimals = 0 Then Return digits
        Return digits.Insert(digits.Length - decimals, ".")
    End Function

    ''' <summary>
    ''' YYMMDD becomes DDMMYY by reversing the order of the two-character groups.
    ''' </summary>
    Function datumreverrs(ByVal s As String) As String
        Dim reversed As String = String.Empty
        For i As Integer = 0 To s.Length - 2 Step 2
            reversed = s.Substring(i, 2) & reversed
        Next
        Return reversed
    End Function

    ''' <summary>
    ''' Direct scanner: polls the numpad keys in cisla, collects code(key) in buffer and, after time3
    ''' ms without a key, hands buffer on as Timer5_Tick does.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            For Each key As Integer In cisla
                If (GetAsyncKeyState(key) And &H8000) <> 0 Then
                    buffer &= code(key)
                    lastkeypress = Environment.TickCount
                End If
            Next
            If buffer <> String.Empty AndAlso Environment.TickCount - lastkeypress > time3 Then
                barcodedecode.Clear()
                barcodedecode.Append(Trim(buffer))
                buffer = String.Empty
                delegateaddrow()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        M1.Timer2()
    End Sub

End Class
