Public Class Dialog2

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The serial port: the chosen port and its use are kept, then the port is opened again.
        My.Settings.com = ComboBox1.SelectedIndex
        My.Settings.usecom = CheckBox1.Checked
        Try
            Form1.SerialPort1.DtrEnable = CheckBox4.Checked
        Catch ex As Exception
        End Try
        Label9.Text = String.Empty
        Form1.com1open()

        ' The alias table is saved, then the aliases and the grid colours are read again.
        Try
            Me.Validate()
            Me.GTINALIASBindingSource.EndEdit()
            Me.GTINALIASTableAdapter.Update(Me.DBBarDataSet.GTINALIAS)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Form1.aliaslist()

        ' The ticked idata columns become the shown columns, separated by CrLf.
        Dim shown As New System.Text.StringBuilder
        For Each item As Object In CheckedListBox1.CheckedItems
            shown.Append(item.ToString & vbCrLf)
        Next
        My.Settings.showcolulmn = shown.ToString
        showc2boolean = False
        showc4boolean = False
        Form1.showcolumnindg2()
        Form1.showcolumnindg4()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.usecom
        listcolumns()
        checkcomport()
    End Sub

    ''' <summary>
    ''' Shows Form1's serial port: green while it is open, and its CTS and DSR pins.
    ''' </summary>
    Public Sub checkcomport()
        Try
            If Form1.SerialPort1.IsOpen Then
                Label0.Text = Form1.SerialPort1.PortName & " open"
                Label0.ForeColor = Color.Green
                RadioButton1.Checked = Form1.SerialPort1.CtsHolding
                RadioButton2.Checked = Form1.SerialPort1.DsrHolding
            Else
                Label0.Text = "closed"
                Label0.ForeColor = Color.Red
                RadioButton1.Checked = False
                RadioButton2.Checked = False
            End If
            CheckBox4.Checked = Form1.SerialPort1.DtrEnable
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lists the idata columns, ticking those that My.Settings.showcolulmn names.
    ''' </summary>
    Private Sub listcolumns()
        Dim shown As New List(Of String)(Split(My.Settings.showcolulmn, vbCrLf))
        CheckedListBox1.Items.Clear()
        For Each dc As DataColumn In Form1.DBBarDataSet.idata.Columns
            CheckedListBox1.Items.Add(dc.ColumnName, shown.Contains(dc.ColumnName))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.addcolumn(TextBox1.Text)
        Form1.IdataTableAdapter1.Fill(Form1.DBBarDataSet.idata)
        listcolumns()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim name As String = Trim(TextBox1.Text).Trim("["c, "]"c)
        Form1.delcolumn(name)
        ' The dropped column leaves the table too, or the next save would still name it.
        If Form1.DBBarDataSet.idata.Columns.Contains(name) Then
            Form1.DBBarDataSet.idata.Columns.Remove(name)
        End If
        Form1.IdataTableAdapter1.Fill(Form1.DBBarDataSet.idata)
        listcolumns()
    End Sub

End Class
