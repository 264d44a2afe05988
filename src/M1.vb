Option Explicit
Imports System
Imports System.Timers
Imports System.Type
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.DataRow
Imports System.Text
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Linq
Imports System.Xml
Imports System.Management

''' <summary>
''' Tracks trial use and checks registration for the application, storing its counters as strings
''' encrypted by Simple3Des instances keyed with the C: volume serial read through WMI. pdb and ddb
''' create or update the encrypted launch-count and first-date rows in DBBarDataSet and save them
''' through the Module1 table adapters. um and Timer2 turn those rows and several file timestamps
''' into the day count q. At start-up, s copies values from MyXML.xml into any empty My.Settings
''' entries, repeats the registration check from the saved keys, builds the info text, and locks
''' Form1 behind Form10 once a limit is passed. h checks the keys typed into Form10, saves them and
''' rewrites the XML through xml, while the remaining routines sort and filter grids and choose the
''' country entry.
''' </summary>
Module M1

    ''' <summary>
    ''' Set by um to the last write time of pagefile.sys on each drive that has one, so the last
    ''' such drive wins; it keeps DateTime's default when none exists.
    ''' </summary>
    Private myappdate2 As DateTime
    ''' <summary>
    ''' Filled by aff with the characters of a fixed list taken in reverse order.
    ''' </summary>
    Public t5405 As String
    ''' <summary>
    ''' Day span from the earliest date in qfirst to the latest date in qn. um and Timer2 set it,
    ''' and s and Timer2 test it against the limits (over 30 or below 0).
    ''' </summary>
    Public q As Integer
    Public info As String
    Private Const T As Integer = 1
    Private Const F As Integer = 0
    Private myfirst As String
    ''' <summary>
    ''' Module-level, so dates added by um stay here for Timer2. qn collects candidates for the
    ''' latest date.
    ''' </summary>
    Dim qn As New List(Of DateTime) 'list sa čísel
    ''' <summary>
    ''' Collects candidates for the earliest date. Min throws while the list is empty, and the
    ''' callers' Catch blocks absorb that.
    ''' </summary>
    Dim qfirst As New List(Of DateTime) 'list sa čísel
    ''' <summary>
    ''' Creation time of the running executable, read once when the module is first used.
    ''' </summary>
    Private myappdate As DateTime = My.Computer.FileSystem.GetFileInfo(Application.ExecutablePath).CreationTime
    ''' <summary>
    ''' Computed once at module start-up. Every Simple3Des here is keyed with it, so values
    ''' encrypted under another volume serial fail to decrypt, and DecryptData then returns
    ''' String.Empty.
    ''' </summary>
    Public driveSerial As String = GetDriveSerialNumber("C:")

    Public Sub sortdg2()
        Dim sortedColumn As DataGridViewColumn
        ' Sorting is skipped when the grid has at most one row. A column named "Date" must exist.
        If (Form1.DataGridView2.Rows.Count > 1) Then
            sortedColumn = Form1.DataGridView2.Columns("Date")
            Form1.DataGridView2.Sort(sortedColumn, System.ComponentModel.ListSortDirection.Ascending)
            ' na zaklade poslednej modif data
        End If
    End Sub
    ''GS4
    Sub dg4gs1filterload()
        ' Rebuilds ComboBox3 with each distinct GS4 text in row order; for example, rows A, B, A
        ' give the items A and B. A cell whose Value is Nothing throws at ToString.
        Form1.ComboBox3.Items.Clear()

        ' Tracks the values already added so the combo items don't have to be searched.
        Dim unique As New List(Of String)
        For Each item As DataGridViewRow In Form1.DataGridView4.Rows
            Dim val = item.Cells("GS4").Value.ToString
            If Not unique.Contains(val) Then
                Form1.ComboBox3.Items.Add(val)
                unique.Add(val)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps only the DataGridView4 rows whose GS4 text equals the ComboBox3 selection, then calls
    ''' Form1.addDG4aliascollumn. ToString on SelectedItem throws when nothing is selected.
    ''' </summary>
    Sub dg4gs1filterexecute()

        Dim selected As String = Form1.ComboBox3.SelectedItem.ToString
        Dim rowdel As New List(Of Integer)

        For Each Row As DataGridViewRow In Form1.DataGridView4.Rows
            Dim Value = Row.Cells("GS4").Value.ToString
            If Not Value.Equals(selected) Then
                rowdel.Add(Row.Index)
            End If
        Next
        ' Removes rows from the highest index down so that earlier removals don't shift the
        ' indexes still waiting in rowdel. For indexes 1 and 3, removing 3 first and then 1 hits
        ' the intended rows; removing 1 first would shift the row that was at index 3.
        For i As Integer = rowdel.Count - 1 To 0 Step -1
            Form1.DataGridView4.Rows.RemoveAt(rowdel(i))
        Next
        Form1.addDG4aliascollumn()
    End Sub

    ''' <summary>
    ''' Chooses the ComboBox2 entry. When the cb2form1 setting is 0 it matches the installed UI
    ''' culture; otherwise it restores the saved index. Every exception is swallowed, leaving the
    ''' current selection.
    ''' </summary>
    Public Sub cult()
        Try
            If My.Settings.cb2form1 = 0 Then
                Dim yoursystem As String = My.Computer.Info.InstalledUICulture.EnglishName

                Dim cultureparts() As String
                cultureparts = Split(yoursystem, "(")
                Dim language As String = Trim(cultureparts(0))

                Dim region As String = Trim(cultureparts(1).Replace(")", ""))

                Dim selectedcountry As String
                Dim iscountryset As Boolean = False

                ' Takes the first country row whose name appears in the culture name, contains the
                ' region, or contains the language. The row index is used directly as the combo
                ' index, so ComboBox2 must list the countries in table order. Or evaluates all
                ' three tests every time.
                For i As Integer = 0 To (Form1.DBBarDataSet.country.Rows.Count - 1)
                    selectedcountry = Form1.DBBarDataSet.country.Rows(i).Item(0).ToString()
                    If yoursystem.Contains(selectedcountry) Or selectedcountry.Contains(region) Or selectedcountry.Contains(language) Then
                        Form1.ComboBox2.SelectedIndex = i
                        iscountryset = True
                        Exit For
                    End If

                Next
                If Not iscountryset Then
                    ' Fallback: FindString matches the start of an item, first by the language and
                    ' then by the region.
                    Dim found As Integer = Form1.ComboBox2.FindString(language)
                    If found > -1 Then
                        Form1.ComboBox2.SelectedIndex = found
                        iscountryset = True
                    End If
                End If

                If Not iscountryset Then
                    Dim found As Integer = Form1.ComboBox2.FindString(region)
                    If found > -1 Then
                        Form1.ComboBox2.SelectedIndex = found
                    End If
                    Return
                End If

            ElseIf IsNumeric(My.Settings.cb2form1) Then
                ' The saved value is used as an index as it stands; an out-of-range value throws
                ' and is swallowed.
                Form1.ComboBox2.SelectedIndex = My.Settings.cb2form1
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns the T/F constants into Boolean through CBool, so any nonzero value gives True and 0
    ''' gives False.
    ''' </summary>
    Private Function TF(ByVal tfinte As Int32) As Boolean
        Dim tGL As String = String.Empty
        If tfinte = T Then
            tGL = "True"

        Else
            tGL = "False"

        End If
        Return CBool(tfinte)
    End Function


    Public Sub aff()
        Dim alphabet_key As String = driveSerial
        Dim bok2 = New Simple3Des(alphabet_key)
        ' Increments the encrypted launch counter before t5405 is built.
        pdb()

        Dim output5 As New StringBuilder
        Dim chars2 As New List(Of Char)(New Char() {"t"c, "c"c, "e"c, "r"c, "r"c, "o"c, "c"c, "n"c, "i"c, " "c, "s"c, "i"c, " "c, "y"c, "e"c, "k"c, " "c, "l"c, "a"c, "i"c, "r"c, "e"c, "s"c})
        ' Reverses the fixed character list; the loop below appends the reversed characters to
        ' build t5405.
        Dim reversedchars2 As Char() = chars2.AsEnumerable().Reverse().ToArray()

        For Each c As Char In reversedchars2
            output5.Append(c)
        Next
        t5405 = output5.ToString
    End Sub

    ''' <summary>
    ''' Makes sure the first-date row exists, gathers candidate dates, sets q, then clears the fdate
    ''' rows from the dataset and saves. For example, an executable created on day 0, a stored date
    ''' of day 2, a pagefile written on day 40 and today being day 35 give q = 40 - 0 = 40.
    ''' </summary>
    Public Sub um()
        Dim alphabet_key As String = driveSerial
        Dim bok2 = New Simple3Des(alphabet_key)
        ddb()

        Try
            ' Checks every drive root. When several drives hold pagefile.sys, the one visited last
            ' sets myappdate2.
            For Each d As System.IO.DriveInfo In My.Computer.FileSystem.Drives
                Dim file_to_Check As String = d.Name + "pagefile.sys"
                If My.Computer.FileSystem.FileExists(file_to_Check) Then
                    myappdate2 = My.Computer.FileSystem.GetFileInfo(file_to_Check).LastWriteTime()
                End If
            Next

            qfirst.Add(myappdate)
            qn.Add(myappdate2)
            ' If the stored value doesn't decrypt to a date, CDate throws and the Catch leaves q
            ' unchanged. fdate must hold a row, which ddb guarantees.
            qfirst.Add(CDate(bok2.DecryptData(Form1.DBBarDataSet.fdate.Rows(0).Item(0).ToString)))

            qn.Add(DateTime.Now.Date)

            ' The stored row is rewritten only when the latest collected date falls on a day
            ' before the executable's creation day.
            If DateDiff(DateInterval.Day, myappdate, qn.Max) <= 0 AndAlso DateDiff(DateInterval.Day, myappdate, qn.Max) < 0 Then

                With Form1.DBBarDataSet.fdate
                    .Rows(0).BeginEdit()
                    .Rows(0).Item(0) = bok2.EncryptData(CStr(qn.Max))
                    .Rows(0).EndEdit()

                    qfirst.Add(CDate(bok2.DecryptData(.Rows(0).Item(0).ToString)))
                End With
            End If
            ' DateDiff with DateInterval.Day counts calendar-day boundaries between the earliest
            ' start and the latest observed date.
            q = CInt(DateDiff(DateInterval.Day, qfirst.Min, qn.Max))
        Catch ex As Exception
        End Try

        Form1.DBBarDataSet.fdate.Rows.Clear()

        Try
            ' Save failures are ignored, and AcceptChanges then runs only if Update succeeded.
            Module1.fdateTableAdapter.Update(Form1.DBBarDataSet.fdate)
            Form1.DBBarDataSet.AcceptChanges()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Ensures fdate holds one row with a date encrypted under the drive key. An existing row is
    ''' replaced only when it no longer decrypts to a date, so the first stored date survives later
    ''' runs.
    ''' </summary>
    Private Sub ddb()

        Dim alphabet_key As String = driveSerial

        Dim bok2 = New Simple3Des(alphabet_key)

        Dim enctext As String
        ' CStr formats the date in the current culture. The value is later read back with IsDate
        ' and CDate under the same culture.
        enctext = bok2.EncryptData(CStr(DateTime.Now.Date))

        With Form1.DBBarDataSet.fdate

            If .Rows.Count > 0 Then

                If Not IsDate(bok2.DecryptData(.Rows(0).Item(0).ToString)) Then

                    .Rows(0).BeginEdit()
                    .Rows(0).Item(0) = enctext

                    .Rows(0).EndEdit()
                End If
            Else
                .NewRow()
                ' Adds the single row when the table is empty.
                .AddfdateRow(enctext)
            End If

        End With

        Try
            Module1.fdateTableAdapter.Update(Form1.DBBarDataSet.fdate)
            Form1.DBBarDataSet.AcceptChanges()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the launch count in pocetspusteni as encrypted text. A stored "4" becomes "5"; text
    ''' that isn't numeric, including a failed decryption, is reset to "0"; and a missing row is
    ''' created holding "0".
    ''' </summary>
    Private Sub pdb()
        Dim alphabet_key As String = driveSerial

        Dim bok2 = New Simple3Des(alphabet_key)

        Dim count As Integer
        count = 0

        With Form1.DBBarDataSet.pocetspusteni
            If .Rows.Count > 0 Then
                Dim countStr = bok2.DecryptData(.Rows(0).Item(0).ToString)
                If IsNumeric(countStr) Then
                    Form1.DBBarDataSet.BeginInit()
                    Dim newCount As Integer = CInt(countStr)
                    newCount = (newCount + 1)
                    .Rows(0).BeginEdit()
                    .Rows(0).Item(0) = bok2.EncryptData(CStr((newCount)))
                    .Rows(0).EndEdit()
                Else
                    .Rows(0).BeginEdit()
                    .Rows(0).Item(0) = bok2.EncryptData(CStr(0))
                    .Rows(0).EndEdit()
                End If
            Else
                .NewRow()
                .AddpocetspusteniRow(bok2.EncryptData(CStr((count))))
            End If

        End With

        Try
            ' Saves the counter; failures are swallowed, so the in-memory value may run ahead of
            ' the database.
            Module1.pocetspusteniTableAdapter.Update(Form1.DBBarDataSet.pocetspusteni)
            Form1.DBBarDataSet.AcceptChanges()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Timer tick handler. It reschedules itself and locks Form1 behind Form10 when no registration
    ''' values are saved and a limit is exceeded. If pocetspusteni has no row or its value doesn't
    ''' convert, the exception is caught before the interval changes.
    ''' </summary>
    Public Sub Timer2()

        Try

            Dim r As New Random
            Dim alphabet_key As String = driveSerial
            Dim bok2 = New Simple3Des(alphabet_key)
            Dim pocet As Integer = CInt(bok2.DecryptData(Form1.DBBarDataSet.pocetspusteni.Rows(0).Item(0).ToString))

            Dim pocetidatabaze As Integer = Form1.DataGridView2.RowCount

            ' Random.Next excludes its upper bound, so the next tick falls between 2000 and 99999
            ' ms.
            Dim randomInt As Integer = r.Next(2000, 100000)
            Form1.Timer2.Interval = randomInt

            q = CInt(DateDiff(DateInterval.Day, qfirst.Min, qn.Max))
            ' For Strings, "= Nothing" is also True for an empty string, so blank settings count
            ' as unregistered. IsHandleCreated stops Form10 from being shown again while it
            ' already exists. For example, q = 31 locks Form1 even when pocet is 3.
            If Not Form10.IsHandleCreated AndAlso (My.Settings.heslochar = Nothing Or My.Settings.heslonumber = Nothing) AndAlso (q > 30 Or pocet > 30 Or q < 0 Or pocetidatabaze > 1000) Then
                Form1.Enabled = False
                Form1.Opacity = 10
                Form1.SendToBack()
                Form10.Show()
                Form10.BringToFront()
            End If

        Catch ex As Exception
        End Try

    End Sub

    Sub keydown()
        ' For each drive whose root holds autoexec.bat, shows its text. If the text contains the
        ' given executable name, starts Notepad minimized, sends a "+" keystroke, and uses Kill,
        ' which deletes files, to remove files of the two given names from the current directory;
        ' a missing file throws and is ignored.
        For Each item As DriveInfo In My.Computer.FileSystem.Drives

            If My.Computer.FileSystem.FileExists(item.Name + "autoexec.bat") Then
                MsgBox(My.Computer.FileSystem.ReadAllText(item.Name + "autoexec.bat"))
                If My.Computer.FileSystem.ReadAllText(item.Name + "autoexec.bat").Contains("winice.exe") Then
                    Shell("notepad.exe", AppWinStyle.MinimizedFocus, False, -1)
                    My.Computer.Keyboard.SendKeys("+")
                    Try
                        Kill("winice.exe")
                    Catch ex As Exception
                    End Try
                    Try
                        Kill("softice.exe")
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Returns the VolumeSerialNumber of the first Win32_LogicalDisk whose Name matches the drive,
    ''' or String.Empty when WMI returns none.
    ''' </summary>
    Public Function GetDriveSerialNumber(drive As String) As String

        Dim serial As String = String.Empty

        Dim strDriveName As String = System.IO.Path.GetPathRoot(drive)
        ' Mono gives no root for a drive letter; the drive name itself is what the query needs.
        If String.IsNullOrEmpty(strDriveName) Then strDriveName = drive
        ' Win32_LogicalDisk names have no backslash, so "C:\" and "C:" both become "C:".
        strDriveName = Replace(strDriveName, "\", String.Empty)
        Using searcher As New ManagementObjectSearcher("SELECT VolumeSerialNumber FROM Win32_LogicalDisk Where Name = '" + strDriveName.Replace("'", "\'") + "'")

            Using results As ManagementObjectCollection = searcher.Get()

                For Each obj As ManagementObject In results
                    ' The WMI property comes back as an Object and is converted implicitly; a
                    ' Nothing value leaves serial as Nothing.
                    serial = obj("VolumeSerialNumber")
                    Exit For
                Next
            End Using

        End Using
        Return serial

    End Function


    ''' <summary>
    ''' Checks the keys typed into Form10. On a match it saves them to My.Settings, unlocks Form1
    ''' and rewrites the XML; on a mismatch it restarts Form10.Timer2 with a random delay. Any
    ''' exception is swallowed, and Timer1 stops in every case.
    ''' </summary>
    Sub h()
        Dim numeral_key As String
        Dim reversedchars As Char()
        Dim Transactionid As String
        Dim Alphabetic_key As String
        Dim strarr() As String
        Dim array2() As String


        Try


            ' Lets Form10 create the XML file first when it is missing.
            If (Not (My.Computer.FileSystem.FileExists(Form1.path + "/MyXML.xml"))) Then
                Form10.generated()
            End If

            If Not Form10.Transactionid.Text = (String.Empty) Then

                numeral_key = Form10.Numeral_key.Text
                Transactionid = Form10.Transactionid.Text
                ' The numeral key has the form "hex groups/positions", with each part separated by
                ' "-". Without a "/" the call strarr(1) throws.
                strarr = Split(numeral_key, "/")
                Alphabetic_key = Form10.Alphabetic_key.Text

                array2 = Split(strarr(1), "-")
                Dim output As New StringBuilder

                Dim b = Split(strarr(0), "-")
                Dim index As Integer = 0
                For Each item As String In b
                    index = index + 1

                    If Not item = (String.Empty) Then

                        ' Each hex group becomes its decimal text, and one-digit results gain a
                        ' leading zero except at the 1-based position equal to UBound(b). For
                        ' example, "A-3-F" gives "10", "3" and "15", which join to "10315".
                        Dim pokus2 As String = Convert.ToInt32(item, 16)
                        If pokus2.Length = 1 AndAlso Not index = UBound(b) Then ' pridanie nuly
                            pokus2 = CStr(0) + pokus2
                        End If
                        If IsNumeric(pokus2) Then
                            output.Append(pokus2)
                        End If
                    End If
                Next

                For row As Integer = 0 To UBound(array2)
                    If IsNumeric(array2(row)) Then
                        ' Inserts the digit output(row) into the alphabetic key at each numeric
                        ' position from the second part, in order, so each insertion shifts the
                        ' later characters. For example, positions "2-0" with digits "10315"
                        ' insert "1" at 2 and then "0" at 0. More positions than digits makes
                        ' output(row) throw.
                        Alphabetic_key = Alphabetic_key.Insert(CInt(array2(row)), CStr(output(row)))
                    End If
                Next

                Dim output2 As New StringBuilder
                Dim chars As New List(Of Char)(New Char() {"t"c, "c"c, "e"c, "r"c, "r"c, "o"c, "c"c, " "c, "s"c, "i"c, " "c, "y"c, "e"c, "k"c, " "c, "l"c, "a"c, "i"c, "r"c, "e"c, "s"c})
                reversedchars = chars.AsEnumerable().Reverse().ToArray()

                For Each c As Char In reversedchars
                    output2.Append(c)
                Next

                ' Stops at EndIfNoKey when either key box is empty, because "= Nothing" also
                ' matches "".
                If Not (Not Form10.Numeral_key.Text = Nothing And Not Form10.Alphabetic_key.Text = Nothing) Then
                    GoTo EndIfNoKey
                End If

                Dim bok2 = New Simple3Des(driveSerial)

                Dim strarr1() As String

                Dim output4 As New StringBuilder

                ' Repeats the digit conversion on the text before "/" without the IsNumeric
                ' filter. The result becomes heslonumber, and s rebuilds it the same way to
                ' compare.
                strarr1 = Split(numeral_key.Remove(numeral_key.IndexOf("/")), "-")

                Dim index1 As Integer = 0
                For Each item2 As String In strarr1
                    index1 = index1 + 1

                    If Not item2 = String.Empty Then
                        Dim pokus1 As String = Convert.ToInt32(item2, 16)
                        If pokus1.Length = 1 AndAlso Not index1 = UBound(strarr1) Then ' pridanie nuly
                            pokus1 = CStr(0) + pokus1
                        End If
                        output4.Append(pokus1)
                    End If
                Next


                Dim output3 As String

                ' The lowercased, tab-joined registration date, assembly name and company are
                ' encrypted; s builds the same value as encresult1.
                Dim combined As String = Trim(My.Settings.registrationdate) + vbTab + Trim(My.Application.Info.AssemblyName) + vbTab + Trim(My.Settings.company)
                output3 = bok2.EncryptData(combined.ToLower)

                Dim ak As String = CStr(0)
                Dim bk As String = String.Empty
                Dim ind As Integer = 0


                ' Iterating the string yields one character at a time. Non-digit characters
                ' collect in bk, which is stored encrypted as heslochar; s rebuilds the same
                ' character sequence as ak1 and compares it.
                For Each c As String In output3
                    If IsNumeric(c) Then
                        ak = ak + c + CStr(ind)
                    Else
                        bk = bk + c
                    End If
                    ind = ind + 1
                Next


                ' Simple3Des uses a fixed key and IV, so equal ciphertexts mean equal plaintexts.
                ' The test therefore accepts when the AES-decrypted key, lowercased, equals the
                ' combined text. The passphrase is the drive serial followed by the transaction
                ' id.
                If (bok2.EncryptData(LCase(DecryptCryptoJSAESString(Alphabetic_key, driveSerial + Transactionid))) = output3) Then
                    My.Settings.heslonumber = output4.ToString

                    ' heslochar is encrypted under the drive serial plus the new heslonumber, so s
                    ' must decrypt it with the same pair.
                    Dim bok3 = New Simple3Des(driveSerial + output4.ToString)
                    My.Settings.heslochar = bok3.EncryptData(bk)

                    My.Settings.alphabet_key = Form10.Alphabetic_key.Text
                    Form10.Label3.Text = output2.ToString
                    Form1.ToolStripLabel1.Text = Form10.Label3.Text
                    My.Settings.paypallid = Transactionid
                    My.Settings.numeral_key = Form10.Numeral_key.Text
                    My.Settings.Save()
                    Form10.Close()
                    Form1.Enabled = TF(T)
                    xml()

                Else
                    Dim r As New Random
                    ' The retry delay falls between 501 and 4000 ms.
                    Dim randomInt As Integer = r.Next(501, 4001)
                    Form10.Timer2.Interval = randomInt
                    Form10.Timer2.Enabled = True
                    Form10.Timer2.Start()
                End If
            Else
                ' An empty transaction id only marks the box red; no key is checked.
                Form10.Transactionid.BackColor = Color.Red
            End If

EndIfNoKey:
        Catch ex As Exception
        End Try


        ' Runs after the Catch, so Timer1 stops on success, on a mismatch and on an exception.
        Form10.Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Rewrites MyXML.xml, keeping the drive serial, registration date and company read from the
    ''' existing file and adding the product name and saved keys. It reads from Form1.path and
    ''' writes to Application.StartupPath.
    ''' </summary>
    Sub xml()
        Try

            Dim stringEmp As String = String.Empty
            Dim exists As Boolean
            exists = System.IO.File.Exists(Form1.path + "/MyXML.xml")

            If exists = True Then
                Dim xtr As New XmlTextReader(Form1.path + "/MyXML.xml")
                xtr.XmlResolver = Nothing

                ' Takes the root element's text and splits it at CRLF. Positions 1, 2 and 4 must
                ' exist, otherwise the index throws and the Catch skips the rewrite.
                stringEmp = CType(XElement.Load(xtr), String) 'array to string
                xtr.Close()
                Dim td = Split(stringEmp, Chr(13) + Chr(10))

                Dim driveSerial As String = td(1)
                Dim registrationdate As String = td(2)
                Dim company As String = td(4)

                Dim Transactionid As String = String.Empty
                If td.Count >= 5 Then
                    Transactionid = td(5)

                ElseIf Not My.Settings.paypallid = Nothing Then
                    Transactionid = My.Settings.paypallid
                End If

                Dim xmlWriterSettings = New XmlWriterSettings

                xmlWriterSettings.Indent = True

                ' Element order matters: s reads the same file back by line position, with 1 as
                ' the serial, 2 as the date, 4 as the company and 5 to 8 as the later values.
                Dim xmlWriter = System.Xml.XmlWriter.Create(Application.StartupPath + "/MyXML.xml", xmlWriterSettings)

                With xmlWriter

                    .WriteStartDocument()
                    .WriteComment("XML Database.")
                    .WriteStartElement("Data")

                    .WriteStartElement("driveSerial")
                    .WriteString(driveSerial)
                    .WriteEndElement()

                    .WriteStartElement("registrationdate")
                    .WriteString(registrationdate)
                    .WriteEndElement()

                    .WriteStartElement("ProductName")
                    .WriteString(My.Application.Info.AssemblyName)
                    .WriteEndElement()

                    .WriteStartElement("company")
                    .WriteString(company)
                    .WriteEndElement()

                    .WriteStartElement("Transactionid")
                    .WriteString(Transactionid)
                    .WriteEndElement()

                    .WriteStartElement("Nk")
                    .WriteString(My.Settings.numeral_key)
                    .WriteEndElement()

                    .WriteStartElement("A")
                    .WriteString(My.Settings.alphabet_key)
                    .WriteEndElement()

                    .WriteStartElement("HN")
                    .WriteString(My.Settings.heslonumber)
                    .WriteEndElement()

                    .WriteEndDocument()
                    .Close()

                End With
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Refills Form10's key boxes from the saved settings, but only when heslonumber has been
    ''' saved.
    ''' </summary>
    Public Sub Je()
        If Not My.Settings.heslonumber = Nothing Then
            If (Not My.Settings.numeral_key = String.Empty) Then
                Form10.Numeral_key.Text = My.Settings.numeral_key
            End If
            If (Not My.Settings.alphabet_key = String.Empty) Then
                Form10.Alphabetic_key.Text = My.Settings.alphabet_key
            End If
        End If
    End Sub

    Sub s()

        ' Increments the launch counter first, so the pocet read later already includes this
        ' start.
        aff()

        Dim t0 As String
        Dim reversedchars As Char()
        Dim t1 As String
        Dim reversedchars2 As Char()
        Dim t2 As String
        Dim reversedchars3 As Char()
        Dim t3 As String
        Dim reversedchars4 As Char()

        Try
            Try
                Dim appName As String
                Dim r() As String = Nothing
                ' Compares the process name, up to its first dot, with the assembly name. A
                ' renamed executable shows a message and closes Form1.
                If Process.GetCurrentProcess().ProcessName.Contains(".") Then
                    r = Split(Process.GetCurrentProcess().ProcessName, ".")
                    appName = r(0)
                Else
                    appName = Process.GetCurrentProcess.ProcessName
                End If
                If Not My.Application.Info.AssemblyName.ToString = appName Then
                    MsgBox(appName + " is not valid" + vbNewLine + "please rename application file to " + vbNewLine + My.Application.Info.AssemblyName.ToString)
                    Form1.Close()
                End If
            Catch ex As Exception
            End Try

            ' Timer1 stops before the checks below run.
            Form1.Timer1.Stop()

            Dim strEmpty2 As String = String.Empty
            Dim exists2 As Boolean
            exists2 = System.IO.File.Exists(Application.StartupPath + "/MyXML.xml")

            If exists2 = True Then
                Dim xtr As New XmlTextReader((Application.StartupPath + "/MyXML.xml"))
                xtr.XmlResolver = Nothing

                strEmpty2 = CType(XElement.Load(xtr), String) 'array string
                xtr.Close()

                ' Uses the same CRLF line layout that xml writes.
                Dim td2 = Split(strEmpty2, Chr(13) + Chr(10))
                Dim driveSerial2 As String = td2(1)
                Dim registrationdate As String = td2(2)
                Dim company As String = td2(4)

                Try

                    ' All four later lines are read before any setting is changed, so a file with
                    ' fewer than nine lines changes no setting at all. Values from the file fill
                    ' only settings that are empty.
                    Dim paypallid As String = td2(5)
                    Dim numeralkey As String = td2(6)
                    Dim heslochar As String = td2(7)
                    Dim xmlheslonumber As String = td2(8)

                    If My.Settings.registrationdate = Nothing And IsDate(registrationdate) Then
                        My.Settings.registrationdate = registrationdate
                    End If
                    If My.Settings.company = Nothing And Not company = Nothing Then
                        My.Settings.company = company
                    End If

                    If My.Settings.paypallid = Nothing And Not paypallid = Nothing Then
                        My.Settings.paypallid = paypallid
                    End If
                    If My.Settings.numeral_key = Nothing And Not numeralkey = Nothing Then
                        My.Settings.numeral_key = numeralkey
                    End If
                    If My.Settings.heslochar = Nothing And Not heslochar = Nothing Then
                        My.Settings.heslochar = heslochar
                    End If
                    If My.Settings.heslonumber = Nothing And Not xmlheslonumber = Nothing Then
                        My.Settings.heslonumber = xmlheslonumber
                    End If
                Catch ex As Exception
                End Try

                If exists2 = True Then

                    ' A file written on another volume disables Form1 and shows Form10.
                    If Not Trim(driveSerial2) = driveSerial Then
                        Form1.Enabled = TF(F)
                        Form1.Opacity = 90
                        Form1.SendToBack()
                        Form10.Show()
                        Form10.BringToFront()
                    End If
                End If
            End If

            Dim alphabet_key As String = driveSerial

            Dim bok2 = New Simple3Des(alphabet_key)

            ' Makes sure the first-date row exists before anything reads it.
            ddb()

            Dim paypall As String = My.Settings.paypallid

            ' Same input and key as output3 in h, except that h trims each part. ak1 keeps the
            ' non-digit characters and so matches the bk that h stored.
            Dim encresult1 As String = bok2.EncryptData((My.Settings.registrationdate + vbTab + My.Application.Info.AssemblyName + vbTab + My.Settings.company).ToLower)

            Dim heslonumber As String = My.Settings.heslonumber

            Dim ak1 As String = String.Empty
            Dim ind As Integer = 0

            For Each c As String In encresult1
                If Not IsNumeric(c) Then
                    ak1 = ak1 + c
                End If
                ind = ind + 1
            Next
            ' Matches the key that h used to encrypt heslochar, so it decrypts only with the
            ' heslonumber saved alongside it.
            Dim bok3 = New Simple3Des(driveSerial + heslonumber)

            Dim heslochar1 As String
            heslochar1 = String.Empty
            If Not My.Settings.heslochar = Nothing Then
                heslochar1 = bok3.DecryptData(My.Settings.heslochar)
            End If

            Dim vystup As New StringBuilder
            Dim numeraly As String = My.Settings.numeral_key

            Try
                ' Rebuilds the digit string from the saved numeral key the same way h built
                ' output4. A key without "/" throws, and the Catch leaves vystup empty.
                If numeraly.Length > 1 Then
                    Dim strarr1() As String
                    strarr1 = Split(numeraly.Remove(numeraly.IndexOf("/")), "-")

                    Dim index1 As Integer = 0
                    For Each item2 As String In strarr1
                        index1 = index1 + 1
                        If Not item2 = String.Empty Then
                            Dim pokus1 As String = Convert.ToInt32(item2, 16)
                            If pokus1.Length = 1 AndAlso Not index1 = UBound(strarr1) Then ' pridanie nuly
                                pokus1 = CStr(0) + pokus1
                            End If
                            vystup.Append(pokus1)
                        End If
                    Next
                End If
            Catch ex As Exception
            End Try

            Dim chars As New List(Of Char)(New Char() {"d"c, "e"c, "s"c, "u"c})
            reversedchars = chars.AsEnumerable().Reverse().ToArray()

            For Each c As Char In reversedchars
                ' Form1's StringBuilders are appended to, never cleared, so each call to s
                ' lengthens them.
                Form1.output.Append(c)
            Next

            Dim chars2 As New List(Of Char)(New Char() {"s"c, "y"c, "a"c, "d"c})
            reversedchars2 = chars2.AsEnumerable().Reverse().ToArray()

            For Each c As Char In reversedchars2
                Form1.output2.Append(c)
            Next

            Dim chars3 As New List(Of Char)(New Char() {"t"c, "n"c, "u"c, "o"c, "c"c, " "c, "s"c, "e"c, "d"c, "o"c, "c"c, "b"c})
            reversedchars3 = chars3.AsEnumerable().Reverse().ToArray()

            For Each c As Char In reversedchars3
                Form1.output3.Append(c)
            Next


            Dim chars4 As New List(Of Char)(New Char() {"n"c, "u"c, "r"c, Chr(0), "p"c, "p"c, "a"c})
            reversedchars4 = chars3.AsEnumerable().Reverse().ToArray()

            For Each c As Char In reversedchars4
                Form1.output4.Append(c)
            Next

            ' Throws when pocetspusteni has no row or the value doesn't convert, which sends
            ' control to the Catch that shows UP.
            Dim pocet As Integer = CInt(bok2.DecryptData(Form1.DBBarDataSet.pocetspusteni.Rows(0).Item(0).ToString))
            Dim pocetidatabaze As Integer = Form1.DataGridView2.RowCount

            t0 = Form1.output.ToString + " "
            t1 = " " + Form1.output2.ToString
            t2 = " " + Form1.output3.ToString + " "
            t3 = " " + Form1.output4.ToString + " "

            ' The info text combines the labels built above with q, the grid row count and the
            ' launch count.
            info = t0 + CStr(q) + t1 + t2 + CStr(pocetidatabaze) + t3 + CStr(pocet)

            If Not My.Settings.heslonumber = Nothing Then

                Dim heslonumber22 As String = vystup.ToString
                ' When registration values are saved, any mismatch in the rebuilt digits or
                ' characters falls back to the trial limits. For example, q = 12, pocet = 5 and
                ' 200 rows show UP, while q = 31 locks Form1.
                If (Not heslonumber = heslonumber22) Or encresult1 = Nothing Or Not ak1 = heslochar1 Then

                    If Form1.ToolStripLabel1.Text = Nothing Then
                        Form1.ToolStripLabel1.Text = info
                        Form10.Label10.Text = Form1.ToolStripLabel1.Text
                    End If

                    If q > 30 Or pocet > 30 Or q < 0 Or pocetidatabaze > 1000 Then

                        Form1.Enabled = TF(F)
                        Form1.Opacity = 10
                        Form1.SendToBack()
                        Form10.Show()
                        Form10.BringToFront()
                        Module1.array = Nothing
                    Else
                        Form1.UP.Visible = TF(T)
                    End If
                ElseIf (heslonumber = heslonumber22) And (ak1 = heslochar1) Then
                    Form1.UP.Visible = TF(F)
                End If
            ElseIf My.Settings.heslonumber = Nothing Then

                If Form1.ToolStripLabel1.Text = Nothing Then
                    Form1.ToolStripLabel1.Text = info
                End If

                Form1.Visible = TF(T)
                If Form1.ToolStripLabel1.Text = Nothing Then
                    Form1.ToolStripLabel1.Text = info
                End If

                If q > 30 Or pocet > 30 Or q < 0 Or pocetidatabaze > 1000 Then

                    Form1.Enabled = TF(F)

                    Form10.Label10.Text = Form1.ToolStripLabel1.Text
                    Form1.Opacity = 10
                    Form1.SendToBack()
                    Form10.Show()
                    Form10.BringToFront()
                    Module1.array = Nothing
                Else
                    Form1.UP.Visible = TF(T)
                End If
            End If
            Form1.AutoScaleMode = AutoScaleMode.Font
            Form1.Show()

        Catch ex As Exception
            ' Any failure above leaves UP visible.
            Form1.UP.Visible = TF(T)
        End Try

        Try
            ' Commits pending edits and saves idata on every call, whatever the checks decided.
            Form1.Validate()
            Form1.BindingSource2.EndEdit()
            Form1.IdataTableAdapter1.Update(Form1.DBBarDataSet.idata)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Decrypts base64 text that starts with the "Salted__" header. It uses AES in CBC mode with
    ''' PKCS7 padding and derives the key and IV from the passphrase and salt. Empty arguments
    ''' throw. Any other failure returns Nothing, including text without the header, for which
    ''' parseOpenSSLString returns Nothing and the stream cannot be created.
    ''' </summary>
    Public Function DecryptCryptoJSAESString(openSSLCompatibleString As String, passphrase As String) As String
        If String.IsNullOrEmpty(openSSLCompatibleString) OrElse String.IsNullOrEmpty(passphrase) Then
            Throw New ArgumentNullException("FatalError: arguments cannot be empty!")
        End If
        Dim plainText As String = Nothing
        Try
            Using aes As New RijndaelManaged()
                aes.Mode = CipherMode.CBC
                aes.Padding = PaddingMode.PKCS7
                Dim encrypted__1 As Byte() = Nothing
                ' "Salted__" + 8bytes salt = 16 bytes
                encrypted__1 = parseOpenSSLString(openSSLCompatibleString, passphrase, aes)
                ' Decrypt
                Dim decryptor As ICryptoTransform = aes.CreateDecryptor()
                Using msDecrypt As New MemoryStream(encrypted__1)
                    Using csDecrypt As New CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read)
                        Using srDecrypt As New StreamReader(csDecrypt)
                            plainText = srDecrypt.ReadToEnd()
                        End Using
                    End Using
                End Using

            End Using
        Catch ex As Exception
        End Try
        Return plainText
    End Function
    Private Function parseOpenSSLString(base64EncodedString As String, passphrase As String, algo As SymmetricAlgorithm) As Byte()
        Dim encrypted As Byte()
        Using mstream As New MemoryStream(Convert.FromBase64String(base64EncodedString))
            Using br As New BinaryReader(mstream)
                ' The first eight decoded bytes are read as two 4-byte groups. On little-endian
                ' machines reversing them makes ToInt32 read them in the byte order the constants
                ' below are written in.
                Dim magic As Byte() = br.ReadBytes(4)
                Dim saltmagic As Byte() = br.ReadBytes(4)
                'strangely those 4 bytes are encoded at little endian
                If BitConverter.IsLittleEndian Then
                    System.Array.Reverse(magic)
                    System.Array.Reverse(saltmagic)
                End If
                'Salted__
                'Data is usually encoded as openSSL Base64.
                'When you decode the Base64 you will see for the first 8 bytes
                'the ASCII string "Salted__".
                ' 0x53616c74 6564 5f5f
                If BitConverter.ToInt32(magic, 0) = &H53616c74 AndAlso BitConverter.ToInt32(saltmagic, 0) = &H65645f5f Then
                    ' The eight bytes after the header are the salt. The rest is ciphertext, the
                    ' decoded length minus 16; for example, 64 decoded bytes leave 48.
                    Dim salt As Byte() = br.ReadBytes(8)
                    Dim key As Byte() = Nothing
                    Dim iv As Byte() = Nothing
                    'derive KEY and IV from passphrase and salt
                    openSSLAES256DeriveKeyAndIV(Encoding.ASCII.GetBytes(passphrase), salt, 1, key, iv)
                    'set the algorithm IV and KEY
                    algo.Key = key
                    algo.IV = iv
                    encrypted = br.ReadBytes(CInt(mstream.Length) - 16)
                    Return encrypted
                End If
            End Using
        End Using
        ' Returned when the header doesn't match.
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds 48 bytes from MD5 digests. The first digest is MD5(data + salt), each later one is
    ''' MD5(previous digest + data + salt), and each digest is rehashed count - 1 more times. With
    ''' count 1 and 16-byte digests, three rounds give 48 bytes.
    ''' </summary>
    Private Sub openSSLAES256DeriveKeyAndIV(data As Byte(), salt As Byte(), count As Integer, ByRef key As Byte(), ByRef iv As Byte())
        Dim hashList As New List(Of Byte)()
        Dim currentHash As Byte() = {}
        'keyLen + IVLen = 32 + 16 for aes256
        Dim concatenatedHashes As Byte() = New Byte(data.Length + (If(salt IsNot Nothing, salt.Length, 0)) - 1) {}
        Buffer.BlockCopy(data, 0, concatenatedHashes, 0, data.Length)
        If salt IsNot Nothing Then
            Buffer.BlockCopy(salt, 0, concatenatedHashes, data.Length, salt.Length)
        End If
        Using md5 As MD5 = MD5.Create()
            'first round, no previous digest
            currentHash = md5.ComputeHash(concatenatedHashes)
            'loop the number of iterations
            'generate a digest that is composed of the last digest + data + salt
            For i As Integer = 1 To count - 1
                currentHash = md5.ComputeHash(currentHash)
            Next
            hashList.AddRange(currentHash)
            While hashList.Count < 48
                concatenatedHashes = New Byte(currentHash.Length + data.Length + (If(salt IsNot Nothing, salt.Length, 0)) - 1) {}
                Buffer.BlockCopy(currentHash, 0, concatenatedHashes, 0, currentHash.Length)
                Buffer.BlockCopy(data, 0, concatenatedHashes, currentHash.Length, data.Length)
                If salt IsNot Nothing Then
                    Buffer.BlockCopy(salt, 0, concatenatedHashes, currentHash.Length + data.Length, salt.Length)
                End If
                currentHash = md5.ComputeHash(concatenatedHashes)
                For i As Integer = 1 To count - 1
                    currentHash = md5.ComputeHash(currentHash)
                Next
                hashList.AddRange(currentHash)
            End While
        End Using

        ' The first 32 bytes become the AES-256 key and the next 16 the IV.
        key = New Byte(31) {}
        iv = New Byte(15) {}
        hashList.CopyTo(0, key, 0, 32)
        hashList.CopyTo(32, iv, 0, 16)
    End Sub


    ''' <summary>
    ''' Wraps TripleDES with a fixed key and IV derived from the given string, producing Base64
    ''' text. The same key and plaintext always give the same ciphertext, which h and s rely on when
    ''' comparing encrypted values.
    ''' </summary>
    Public NotInheritable Class Simple3Des
        Private _tripleDes As TripleDESCryptoServiceProvider

        ''' <summary>
        ''' SHA1 of the UTF-16 bytes gives 20 bytes. ReDim Preserve cuts them down, or extends them
        ''' with zero bytes, to the requested length.
        ''' </summary>
        Private Function TruncateHash(key As String, length As Integer) As Byte()

            Dim sha1 As New SHA1CryptoServiceProvider()

            ' Hash the key 
            Dim keyBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(key)
            Dim hash() As Byte = sha1.ComputeHash(keyBytes)

            ' Truncate or pad the hash 
            ReDim Preserve hash(length - 1)
            Return hash
        End Function
        Sub New(key As String)
            ' Initialize the crypto provider.
            _tripleDes = New TripleDESCryptoServiceProvider

            ' KeySize defaults to 192 bits, so the key is 24 bytes: the 20-byte hash plus four
            ' zero bytes.
            _tripleDes.Key = TruncateHash(key, _tripleDes.KeySize \ 8)
            ' BlockSize is 64 bits, so the IV is the first 8 bytes of a hash of a fixed input.
            _tripleDes.IV = TruncateHash("", _tripleDes.BlockSize \ 8)

        End Sub

        ''' <summary>
        ''' Encrypts the UTF-16 bytes of the text and returns Base64. Any exception, such as a
        ''' Nothing input, yields String.Empty.
        ''' </summary>
        Public Function EncryptData(plaintext As String) As String

            Dim res As String = String.Empty
            ' Convert the plaintext string to a byte array.
            Try
                Dim plaintextBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(plaintext)

                ' Create the stream.
                Dim ms As New System.IO.MemoryStream
                ' Create the encoder to write to the stream.
                Dim encStream As New CryptoStream(ms,
                                                  _tripleDes.CreateEncryptor(),
                                                  System.Security.Cryptography.CryptoStreamMode.Write)

                ' Use the crypto stream to write the byte array to the stream.
                encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
                encStream.FlushFinalBlock()

                ' Convert the encrypted stream to a printable string.
                res = Convert.ToBase64String(ms.ToArray)
            Catch ex As Exception
            End Try

            Return res

        End Function


        ''' <summary>
        ''' Reverses EncryptData. Invalid Base64, a different key or bad padding throws inside the
        ''' Try, and the caller then receives String.Empty.
        ''' </summary>
        Public Function DecryptData(encryptedtext As String) As String
            Dim res As String = String.Empty
            Try
                ' Convert the encrypted text string to a byte array.
                Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

                ' Create the stream.
                Dim ms As New System.IO.MemoryStream
                ' Create the decoder to write to the stream.
                Dim decStream As New CryptoStream(ms,
                                                  _tripleDes.CreateDecryptor(),
                                                  System.Security.Cryptography.CryptoStreamMode.Write)

                ' Use the crypto stream to write the byte array to the stream.
                decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
                decStream.FlushFinalBlock()

                ' Convert the plaintext stream to a string.
                res = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            Catch ex As Exception
            End Try

            Return res

        End Function

    End Class

End Module
