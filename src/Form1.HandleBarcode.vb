' Turns scanned barcodes into rows of the idata table of DBBarDataSet, one record per SSCC. An
' "00" scan opens a record and searches the table for its SSCC. Other scans are cut into code and
' value fields, which build up in scannedfields and go to DataGridView1 through data1addsscc and
' data1addcodes. Once a record is open and holds fields, their values are copied into per-code
' variables and compared with any row that has the same SSCC and GS1 value. The record is then
' inserted, or written over that row, and sent to the database by IdataTableAdapter1. The fields
' codeboo, sscccode, alreadysscc, alreadyinDB, codecompletedbool and scannedfields carry state
' from one call to the next, so each call depends on the scans handled before it.
Imports System.Data.SqlServerCe


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one scanned barcode. A code starting with "00" opens a pallet record: its SSCC is
    ''' kept in sscccode and codeboo is set. Any other code is split into application-identifier
    ''' fields that collect in scannedfields. Once codeboo is set and scannedfields holds fields,
    ''' the record is inserted, overwritten or skipped according to alreadyinDB (0 = insert a new
    ''' row, 1 = overwrite the matching row, 2 = leave the database unchanged). Every exception is
    ''' swallowed by the outer Catch.
    ''' </summary>
    Sub handlebarcode()
        ' An exception in the save step ends the method here without reaching the last two lines.
        ' codeboo then stays True and scannedfields keeps its fields, so the next scan tries to
        ' save the same record again.
        Try
            ' codecompletedbool is set True when a record is saved, found unchanged or declined.
            ' The grid is cleared on the next scan rather than at once, so the finished record
            ' stays visible until the user scans again.
            If codecompletedbool = True Then
                codecompletedbool = False
                DataGridView1.Rows.Clear()
            End If
            ' The VB Trim removes leading and trailing spaces only. A scan with a leading space is
            ' therefore still tested for the "00" prefix.
            Dim barcodefinal As String = Trim(barcodedecode.ToString)
            ' BeginInvoke returns without waiting for krajinacb2, so krajina may still be Nothing
            ' when it is written into a row later in this same call.
            If IsNothing(krajina) Then
                Me.BeginInvoke(New MethodInvoker(AddressOf krajinacb2))
            End If
            ' For an SSCC scan, everything after the two characters "00" becomes sscccode: "00"
            ' followed by 18 digits gives an 18-character sscccode. Any other prefix goes to the
            ' field parser in the Else branch.
            If barcodefinal.StartsWith("00") Then
                ' A second "00" scan while a record is open keeps the first SSCC and its lookup
                ' result. Only the grid call below still runs for it.
                If codeboo = False Then
                    sscccode = barcodefinal.Substring(2)
                    ' Insert is the default. Only the duplicate check in the save step can change
                    ' this to 1 or 2.
                    alreadyinDB = 0
                    ' A scan of just "00" gives an empty SSCC. It skips the table search but still
                    ' opens the record.
                    If sscccode <> (String.Empty) Then
                        For Each datarows As DataRow In Me.DBBarDataSet.idata.Rows

                            ' Reading Item on a row in Deleted state throws
                            ' DeletedRowInaccessibleException, so rows removed but not yet saved
                            ' must be skipped before column 0 is read.
                            If Not datarows.RowState = DataRowState.Deleted Then
                                ' Column 0 holds the SSCC. A match sets alreadysscc, which makes
                                ' the save step compare the new fields with the stored rows.
                                If datarows.Item(0).ToString.Equals(sscccode) Then
                                    alreadysscc = True
                                End If
                            End If
                        Next
                    End If
                    ' The save step runs only while codeboo is True. gtinboo stays False until a
                    ' field scan parses without error.
                    codeboo = True
                    gtinboo = False
                End If

                ' Invoke runs data1addsscc on the grid's thread and waits for it to finish. It
                ' runs for every "00" scan, including one that the codeboo check above ignored.
                DataGridView1.Invoke(New MethodInvoker(AddressOf data1addsscc))
            Else
                Dim shortcode As String
                Dim balance As String
                Dim lengthcode As Byte
                Dim offsetfield As Integer
                Try
                    ' Each pass removes one field (code plus data) from the front until nothing is
                    ' left. An exception anywhere in the loop ends the parse, keeps the fields
                    ' already in scannedfields and leaves gtinboo unchanged.
                    While barcodefinal.Length <> 0

                        ' A code is two characters long unless an entry of listcodes matches the
                        ' start. The loop has no exit, so when several entries match, the one
                        ' latest in listcodes sets the length. For example, with "310" in
                        ' listcodes, a scan "3103001234" gets lengthcode 3.
                        lengthcode = 2
                        For Each ax In listcodes
                            If barcodefinal.StartsWith(ax) Then
                                lengthcode = ax.Length
                            End If
                        Next
                        ' Remove(n) keeps the first n characters, so shortcode is the code alone.
                        ' If fewer than lengthcode characters are left, Remove throws and the
                        ' parse ends at the Catch below, keeping the fields already added.
                        shortcode = barcodefinal.Remove(lengthcode)
                        ' The value array gives for (shortcode, 1) is used as the number of data
                        ' characters that follow the code.
                        offsetfield = array(shortcode, 1)
                        ' Codes in listconversotioncodes take one extra character, and that longer
                        ' value is passed to convertdecimalplace after the cut.
                        If listconversotioncodes.Contains(shortcode) Then
                            offsetfield = offsetfield + 1
                        End If
                        balance = String.Empty
                        Try
                            ' If more characters remain than the data length, exactly offsetfield
                            ' characters are taken; otherwise the field runs to the end of the
                            ' scan. Example: for "1524013110ABC" with a length of 6 for "15", 11
                            ' characters follow the code and 6 is less than 11. balance is then
                            ' "240131", and "10ABC" is left for the next pass.
                            If offsetfield < barcodefinal.Length - lengthcode Then
                                balance = barcodefinal.Substring(lengthcode).Remove(offsetfield)
                            Else
                                balance = barcodefinal.Substring(lengthcode)
                                ' Exit Try leaves only this inner Try. The cut after End Try still
                                ' runs with the balance just set.
                                Exit Try
                            End If
                        Catch ex As Exception
                            ' Remove throws for a negative count, so an unusable offsetfield makes
                            ' the field take the rest of the scan instead of stopping the parse.
                            balance = barcodefinal.Substring(lengthcode)
                        End Try

                        ' The cut uses the raw lengths before convertdecimalplace can change
                        ' balance, so conversion never shifts where the next field starts.
                        barcodefinal = barcodefinal.Substring(shortcode.Length + balance.Length)
                        Dim list As New List(Of String)
                        If listconversotioncodes.Contains(shortcode) Then
                            ' Only the stored and displayed value is converted; barcodefinal was
                            ' already shortened by the unconverted length.
                            balance = convertdecimalplace(balance)
                        End If
                        list.Add(shortcode)
                        list.Add(array(shortcode, 0))
                        list.Add(balance)
                        ' Each scannedfields entry is {code, name from array(shortcode, 0),
                        ' value}. The record step below reads item(0) and item(2).
                        scannedfields.Add(list)
                        ' codebg and restcodebg hand the current field to data1addcodes. Invoke
                        ' waits for it to return, so the next pass cannot overwrite them first.
                        codebg = shortcode
                        restcodebg = balance
                        DataGridView1.Invoke(New MethodInvoker(AddressOf data1addcodes))

                    End While

                    ' gtinboo is set only here, after the loop has emptied barcodefinal without an
                    ' exception.
                    gtinboo = True
                Catch f1 As Exception

                End Try
            End If
            ' Saving waits until an SSCC is open and at least one field is present. scannedfields is
            ' cleared only after this block, so fields scanned before any SSCC are saved with the
            ' next one.
            If codeboo = True AndAlso scannedfields.Count >= 1 Then
                ' Only the first entry is checked here. An empty list further on would make
                ' item(2) below throw, and the outer Catch would then leave codeboo and
                ' scannedfields as they are.
                If scannedfields(0).Count = 0 Then
                    ' Exit Try leaves the whole method, so codeboo and scannedfields are not reset.
                    Exit Try
                End If
                ' A record holds only its own fields: the values that the record before set are
                ' cleared first (every String field of Module1 but the port name com).
                For Each field As Reflection.FieldInfo In GetType(Module1).GetFields()
                    ' GetFields without flags returns public fields only, so a private String
                    ' field keeps its value. SetValue takes Nothing as its target because module
                    ' fields are Shared.
                    If field.FieldType Is GetType(String) AndAlso field.Name <> "com" Then field.SetValue(Nothing, Nothing)
                Next
                ' If a code appears twice, the later entry wins, since each assignment overwrites
                ' the one before. Codes with no Case below stay in scannedfields but never reach a
                ' column.
                For Each item As List(Of String) In scannedfields
                    Dim bnr As String = item(2).ToString
                    ' Matching is on the exact code string. A three- or four-digit code such as
                    ' "310" or "8001" is found only if listcodes made the parser cut it at that
                    ' length; cut at two characters, it would reach a different Case or none.
                    Select Case item(0)
                        Case "02"
                            G02 = bnr
                        Case "10"
                            BN10 = bnr
                        Case "11"
                            ' The date codes 11, 13, 15, 17 and 20 pass through datumreverrs
                            ' before storage. The duplicate check applies datumreverrs again so
                            ' that both sides have the same form.
                            PrD11 = datumreverrs(bnr)
                        Case "13"
                            PAD13 = datumreverrs(bnr)
                        Case "15"
                            SbD15 = datumreverrs(bnr)
                        Case "17"
                            exD17 = datumreverrs(bnr)
                        Case "20"
                            PVAR20 = datumreverrs(bnr)
                        Case "21"
                            SN21 = bnr
                        Case "22"
                            HTBCC22 = bnr
                        Case "23"
                            lot23 = bnr
                        Case "30"
                            QE30 = bnr
                        Case "37"
                            Q37 = bnr
                        Case "40"
                            Dim TN40 = bnr
                        Case "90"
                            MAc90 = bnr
                        Case "91"
                            icc91 = bnr
                        Case "92"
                            icc92 = bnr
                        Case "93"
                            icc93 = bnr
                        Case "94"
                            icc94 = bnr
                        Case "95"
                            icc95 = bnr
                        Case "96"
                            icc96 = bnr
                        Case "97"
                            icc97 = bnr
                        Case "98"
                            icc98 = bnr
                        Case "99"
                            icc99 = bnr
                        ' The three-digit codes from here on depend on the same listcodes length
                        ' rule as every longer code.
                        Case "240"
                            API240 = bnr
                        Case "241"
                            CPN241 = bnr
                        Case "242"
                            MTOVN242 = bnr
                        Case "250"
                            SSN250 = bnr
                        Case "251"
                            RTSE251 = bnr
                        Case "253"
                            GDTI253 = bnr
                        Case "254"
                            GLNEX254 = bnr
                        Case "255"
                            GCN255 = bnr
                        Case "310"
                            NWK310 = bnr
                        Case "311"
                            LM311 = bnr
                        Case "312"
                            WoD312 = bnr
                        Case "313"
                            DpM313 = bnr
                        Case "314"
                            ASqM314 = bnr
                        Case "315"
                            VLit315 = bnr
                        Case "316"
                            VCM316 = bnr
                        Case "320"
                            NWP320 = bnr
                        Case "321"
                            PDLI321 = bnr
                        Case "322"
                            PDLF322 = bnr
                        Case "323"
                            PDLY323 = bnr
                        Case "324"
                            PDW2I324 = bnr
                        Case "325"
                            PDW2F325 = bnr
                        Case "326"
                            PDW2Y326 = bnr
                        Case "327"
                            PDHI327 = bnr
                        Case "328"
                            PDHF328 = bnr
                        Case "329"
                            PDHY329 = bnr
                        Case "330"
                            CGW330 = bnr
                        Case "331"
                            CL331 = bnr
                        Case "332"
                            CW332 = bnr
                        Case "333"
                            CD333 = bnr
                        Case "334"
                            CA334SQM = bnr
                        Case "335"
                            CGVL335 = bnr
                        Case "336"
                            CGWCM336 = bnr
                        Case "340"
                            CGWP340 = bnr
                        Case "341"
                            CLI341 = bnr
                        Case "342"
                            CLF342 = bnr
                        Case "343"
                            CLY343 = bnr
                        Case "344"
                            CWI344 = bnr
                        Case "345"
                            CWF345 = bnr
                        Case "346"
                            CWY346 = bnr
                        Case "347"
                            CDI347 = bnr
                        Case "348"
                            CDF348 = bnr
                        Case "349"
                            CDY349 = bnr
                        Case "350"
                            PASQI350 = bnr
                        Case "351"
                            PASQF351 = bnr
                        Case "352"
                            PASQY352 = bnr
                        Case "353"
                            CASQI353 = bnr
                        Case "354"
                            CASQF354 = bnr
                        Case "355"
                            CASQY355 = bnr
                        Case "356"
                            NWTOU356 = bnr
                        Case "357"
                            NWOU357 = bnr
                        Case "360"
                            PVQ360 = bnr
                        Case "361"
                            PVG361 = bnr
                        Case "362"
                            CVQ362 = bnr
                        Case "363"
                            CVUSG363 = bnr
                        Case "364"
                            PVI364 = bnr
                        Case "365"
                            PVF365 = bnr
                        Case "366"
                            PVY366 = bnr
                        Case "367"
                            CVI367 = bnr
                        Case "368"
                            CVF368 = bnr
                        Case "369"
                            CVY369 = bnr
                        Case "390"
                            APC390 = bnr
                        Case "391"
                            API391 = bnr
                        Case "392"
                            APSC392 = bnr
                        Case "393"
                            APSI393 = bnr
                        Case "400"
                            CusPON400 = bnr
                        Case "401"
                            CON401 = bnr
                        Case "402"
                            BOL402 = bnr
                        Case "403"
                            RC403 = bnr
                        Case "410"
                            STDL410 = bnr
                        Case "411"
                            BTOI411 = bnr
                        Case "412"
                            PF412 = bnr
                        Case "413"
                            SFDL413 = bnr
                        Case "414"
                            SFDL414 = bnr
                        Case "420"
                            STDP420 = bnr
                        Case "421"
                            STDPTHREE421 = bnr
                        Case "422"
                            coo422 = bnr
                        Case "423"
                            coIP423 = bnr
                        Case "424"
                            COP424 = bnr
                        Case "425"
                            COD425 = bnr
                        Case "426"
                            COFPCH426 = bnr
                        Case "7001"
                            NATOSN7001 = bnr
                        Case "7002"
                            UNECE7002 = bnr
                        Case "7003"
                            EDaT7003 = bnr
                        Case "7004"
                            AP7004 = bnr
                        Case "703"
                            PA703 = bnr
                        Case "8001"
                            RP8001 = bnr
                        Case "8002"
                            MPI8002 = bnr
                        Case "8003"
                            GRTI8003 = bnr
                        Case "8004"
                            GIAI8004 = bnr
                        Case "8005"
                            PpUoM8005 = bnr
                        Case "8006"
                            iocoi8006 = bnr
                        Case "8007"
                            IBAN8007 = bnr
                        Case "8008"
                            DToP8008 = bnr
                        Case "8018"
                            GSRN8018 = bnr
                        Case "8020"
                            PsrN8020 = bnr
                        Case "8100"
                            CexC8100 = bnr
                        Case "8101"
                            CexC8101 = bnr
                        Case "8102"
                            CexC8102 = bnr
                        Case "8110"
                            CCID8110 = bnr
                        Case "8200"
                            ExPurl8200 = bnr

                    End Select
                Next

                ' alreadysscc is set only by the SSCC search in the "00" branch. Without it, the
                ' record goes straight to the alreadyinDB checks below with the value 0 set at
                ' that scan.
                If alreadysscc = True Then
                    Dim found As Boolean
                    For Each datarows As DataRow In Me.DBBarDataSet.idata.Rows

                        ' Rows deleted in the grid but not yet saved are skipped.
                        If datarows.RowState <> DataRowState.Deleted AndAlso datarows.Item(0).ToString.Equals(sscccode) Then
                            ' ToString turns a DBNull into an empty string. With no "02" field,
                            ' G02 does not equal that empty string or any stored GS1 value, so no
                            ' row matches, alreadyinDB stays 0 and a new row is inserted.
                            If (datarows.Item(1).ToString.Equals(G02)) Then
                                found = True

                                ' Each scanned value is looked for among the row's values in the
                                ' form it is stored in: the dates (11, 13, 15, 17, 20) reversed by
                                ' datumreverrs, the rest as read.
                                For Each item As List(Of String) In scannedfields

                                    ' Contains searches every column of the row, so a value counts
                                    ' as present even if it sits in another field's column. Values
                                    ' are compared as objects, so a scanned string matches only a
                                    ' stored String equal to it.
                                    If Not datarows.ItemArray.Contains(If(New String() {"11", "13", "15", "17", "20"}.Contains(item(0)), datumreverrs(item(2)), item(2))) Then

                                        found = False
                                        Exit For
                                    End If
                                Next

                                ' found stays True only when every scanned value is already stored
                                ' in the row.
                                If found = True Then
                                    MsgBox("alreadyinDB")
                                    ' Like a declined replace, the record is finished, so the next
                                    ' scan clears the grid.
                                    alreadyinDB = 2
                                    codecompletedbool = True

                                    ' Exit For stops at the first identical row, so later rows
                                    ' with the same SSCC and GS1 are not checked.
                                    Exit For
                                Else
                                    ' This branch has no Exit For, so each further matching row
                                    ' asks the question again, and the last answer or identical
                                    ' row decides alreadyinDB.
                                    If (MsgBox("alreadyinDB, do you want replace?", MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
                                        alreadyinDB = 1

                                    Else
                                        alreadyinDB = 2
                                        codecompletedbool = True
                                    End If

                                End If
                            End If
                        End If
                    Next
                End If

                ' Overwrite: every non-deleted row with the same SSCC and GS1 is rewritten, not
                ' only the row the user was asked about.
                If (alreadyinDB = 1) Then
                    For Each datarows As DataRow In Me.DBBarDataSet.idata.Rows

                        If datarows.RowState <> DataRowState.Deleted AndAlso datarows.Item(0).ToString.Equals(sscccode) Then
                            If (datarows.Item(1).ToString.Equals(G02)) Then
                                ' Columns are written by position from 1 to 124, so this list must
                                ' follow the idata column order. Every variable is written,
                                ' including those this scan did not set, which hold whatever the
                                ' clearing loop above left in them.
                                datarows.BeginEdit()
                                datarows.Item(1) = G02
                                datarows.Item(2) = SbD15
                                datarows.Item(3) = Q37
                                datarows.Item(4) = krajina
                                ' The timestamp is stored as text through CStr, in the current
                                ' culture's format, while the insert path stores Date.Now as a
                                ' Date.
                                datarows.Item(5) = CStr(Date.Now)
                                datarows.Item(6) = lot23
                                datarows.Item(7) = PVAR20
                                datarows.Item(8) = BN10
                                datarows.Item(9) = PrD11
                                datarows.Item(10) = PAD13
                                datarows.Item(11) = exD17
                                datarows.Item(12) = SN21
                                datarows.Item(13) = HTBCC22
                                datarows.Item(14) = QE30
                                datarows.Item(15) = API240
                                datarows.Item(16) = CPN241
                                datarows.Item(17) = MTOVN242
                                datarows.Item(18) = SSN250
                                datarows.Item(19) = RTSE251
                                datarows.Item(20) = GDTI253
                                datarows.Item(21) = GLNEX254
                                datarows.Item(22) = GCN255
                                datarows.Item(23) = NWK310
                                datarows.Item(24) = LM311
                                datarows.Item(25) = WoD312
                                datarows.Item(26) = DpM313
                                datarows.Item(27) = ASqM314
                                datarows.Item(28) = VLit315
                                datarows.Item(29) = VCM316
                                datarows.Item(30) = NWP320
                                datarows.Item(31) = PDLI321
                                datarows.Item(32) = PDLF322
                                datarows.Item(33) = PDLY323
                                datarows.Item(34) = PDW2I324
                                datarows.Item(35) = PDW2F325
                                datarows.Item(36) = PDW2Y326
                                datarows.Item(37) = PDHI327
                                datarows.Item(38) = PDHF328
                                datarows.Item(39) = PDHY329
                                datarows.Item(40) = CGW330
                                datarows.Item(41) = CL331
                                datarows.Item(42) = CW332
                                datarows.Item(43) = CD333
                                datarows.Item(44) = CA334SQM
                                datarows.Item(45) = CGVL335
                                datarows.Item(46) = CGWCM336
                                datarows.Item(47) = CGWP340
                                datarows.Item(48) = CLI341
                                datarows.Item(49) = CLF342
                                datarows.Item(50) = CLY343
                                datarows.Item(51) = CWI344
                                datarows.Item(52) = CWF345
                                datarows.Item(53) = CWY346
                                datarows.Item(54) = CDI347
                                datarows.Item(55) = CDF348
                                datarows.Item(56) = CDY349
                                datarows.Item(57) = PASQI350
                                datarows.Item(58) = PASQF351
                                datarows.Item(59) = PASQY352
                                datarows.Item(60) = CASQI353
                                datarows.Item(61) = CASQF354
                                datarows.Item(62) = CASQY355
                                datarows.Item(63) = NWTOU356
                                datarows.Item(64) = NWOU357
                                datarows.Item(65) = PVQ360
                                datarows.Item(66) = PVG361
                                datarows.Item(67) = CVQ362
                                datarows.Item(68) = CVUSG363
                                datarows.Item(69) = PVI364
                                datarows.Item(70) = PVF365
                                datarows.Item(71) = PVY366
                                datarows.Item(72) = CVI367
                                datarows.Item(73) = CVF368
                                datarows.Item(74) = CVY369
                                datarows.Item(75) = APC390
                                datarows.Item(76) = API391
                                datarows.Item(77) = APSC392
                                datarows.Item(78) = APSI393
                                datarows.Item(79) = CusPON400
                                datarows.Item(80) = CON401
                                datarows.Item(81) = BOL402
                                datarows.Item(82) = RC403
                                datarows.Item(83) = STDL410
                                datarows.Item(84) = BTOI411
                                datarows.Item(85) = PF412
                                datarows.Item(86) = SFDL413
                                datarows.Item(87) = SFDL414
                                datarows.Item(88) = STDP420
                                datarows.Item(89) = STDPTHREE421
                                datarows.Item(90) = coo422
                                datarows.Item(91) = coIP423
                                datarows.Item(92) = COP424
                                datarows.Item(93) = COD425
                                datarows.Item(94) = COFPCH426
                                datarows.Item(95) = NATOSN7001
                                datarows.Item(96) = UNECE7002
                                datarows.Item(97) = EDaT7003
                                datarows.Item(98) = AP7004
                                datarows.Item(99) = PA703
                                datarows.Item(100) = RP8001
                                datarows.Item(101) = MPI8002
                                datarows.Item(102) = GRTI8003
                                datarows.Item(103) = GIAI8004
                                datarows.Item(104) = PpUoM8005
                                datarows.Item(105) = iocoi8006
                                datarows.Item(106) = IBAN8007
                                datarows.Item(107) = DToP8008
                                datarows.Item(108) = GSRN8018
                                datarows.Item(109) = PsrN8020
                                datarows.Item(110) = CexC8100
                                datarows.Item(111) = CexC8101
                                datarows.Item(112) = CexC8102
                                datarows.Item(113) = CCID8110
                                datarows.Item(114) = ExPurl8200
                                datarows.Item(115) = MAc90
                                datarows.Item(116) = icc91
                                datarows.Item(117) = icc92
                                datarows.Item(118) = icc93
                                datarows.Item(119) = icc94
                                datarows.Item(120) = icc95
                                datarows.Item(121) = icc96
                                datarows.Item(122) = icc97
                                datarows.Item(123) = icc98
                                datarows.Item(124) = icc99
                                datarows.EndEdit()
                            End If
                        End If
                    Next
                    ' After these resets the next scan starts a fresh insert. The insert path does
                    ' not clear sscccode, but the next "00" scan replaces it.
                    alreadyinDB = 0
                    sscccode = String.Empty
                    codecompletedbool = True
                    Try
                        ' Validate and BindingSource2.EndEdit push edits still open in the form's
                        ' controls into the DataSet, so Update sends them along with this row.
                        Me.Validate()
                        Me.BindingSource2.EndEdit()
                        ' A failed Update skips AcceptChanges and is reported. The row then keeps
                        ' its pending changes in the DataSet.
                        Me.IdataTableAdapter1.Update(Me.DBBarDataSet)
                        ' AcceptChanges marks every row in all tables of DBBarDataSet as
                        ' Unchanged, including changes in tables that this adapter does not write.
                        Me.DBBarDataSet.AcceptChanges()
                    Catch ex1 As Exception
                        MsgBox(ex1.Message)
                    End Try

                ElseIf alreadyinDB = 0 Then
                    Dim datarow As DBBarDataSet.idataRow

                    ' NewidataRow creates a detached row with the table's columns. It joins idata
                    ' only at AddidataRow below, after every column is set.
                    datarow = Me.DBBarDataSet.idata.NewidataRow

                    With datarow
                        .SSCC = sscccode
                        .GS1 = G02
                        .Best_before = SbD15
                        .Count = Q37
                        ' krajina may still be Nothing here if the BeginInvoke at the start has
                        ' not yet run.
                        .Country = krajina
                        ._Date = Date.Now
                        .Lot = lot23
                        .ProductVariant = PVAR20
                        .Batch_Numbers = BN10
                        .Production_Date_ = PrD11
                        .Packaging_Date_ = PAD13
                        .Expiration_Date_ = exD17
                        .Serial_Number = SN21
                        ._HIBCC_Quantity__Date__Batch_and_Link = HTBCC22
                        .Quantity_Each = QE30
                        .Additional_Product_Identification = API240
                        .Customer_Part_Number = CPN241
                        .Made_to_Order_Variation_Number = MTOVN242
                        .Secondary_Serial_Number = SSN250
                        .Reference_to_Source_Entity = RTSE251
                        .Global_Document_Type_Identifier = GDTI253
                        .GLN_Extension_Component = GLNEX254
                        ._Global_Coupon_Number__GCN_ = GCN255
                        ._Product_Net_Weight_kg_ = NWK310
                        ._Product_Length_1st_Dimension_m_ = LM311
                        ._Product_Width_Diameter_2nd_Dimension_m_ = WoD312
                        ._Product_Depth_Thickness_Height_3rd_Dimension_m_ = DpM313
                        ._Product_Area__square_m_ = ASqM314
                        ._Product_Net_Volume__lit_ = VLit315
                        ._Product_Net_Volume___cubic_m_ = VCM316
                        .Product_Net_Weight_pounds = NWP320
                        ._Product_Length1st_Dimension__inches_ = PDLI321
                        ._Product_Length1st_Dimension__feet_ = PDLF322
                        ._Product_Length1st_Dimension__yards_ = PDLY323
                        ._Product_WidthDiameter2nd_Dimension_inches_ = PDW2I324
                        ._Product_WidthDiameter2nd_Dimension_feet_ = PDW2F325
                        ._Product_WidthDiameter2nd_Dimension_yards_ = PDW2Y326
                        ._Product_DepthThicknessHeight3rd_Dimension_inches_ = PDHI327
                        ._Product_DepthThicknessHeight3rd_Dimension_feet_ = PDHF328
                        ._Product_DepthThickness3rd_Dimension_yards_ = PDHY329
                        ._Container_Gross_Weight__kg_ = CGW330
                        ._Container_Length1st_Dimension__M_ = CL331
                        ._Container_WidthDiameter2nd_Dimension__M_ = CW332
                        ._Container_DepthThickness3rd_Dimension__M_ = CD333
                        ._Container_Area__Square_M_ = CA334SQM
                        ._Container_Gross_Volume__Lit_ = CGVL335
                        ._Container_Gross_Volume__Cubic_M_ = CGWCM336
                        ._Container_Gross_Weight__Pounds_ = CGWP340
                        ._Container_Length1st_Dimension_inches_ = CLI341
                        ._Container_Length1st_Dimension_feet_ = CLF342
                        ._Container_Length1st_Dimension__yards_ = CLY343
                        ._Container_WidthDiameter2nd_Dimension_inches_ = CWI344
                        ._Container_WidthDiameter2nd_Dimension_feet_ = CWF345
                        ._Container_WidthDiameter2nd_Dimension_yards_ = CWY346
                        ._Container_DepthThicknessHeight3rd_Dimension_inches_ = CDI347
                        ._Container_DepthThicknessHeight3rd_Dimension_feet_ = CDF348
                        ._Container_DepthThicknessHeight3rd_Dimension_yards_ = CDY349
                        ._Product_Area__Square_Inches_ = PASQI350
                        ._Product_Area__Square_Feet_ = PASQF351
                        ._Product_Area__Square_Yards_ = PASQY352
                        ._Container_Area__Square_Inches_ = CASQI353
                        ._Container_Area__Square_Feet_ = CASQF354
                        ._Container_Area__Square_Yards_ = CASQY355
                        ._Net_Weight__Troy_Ounces_ = NWTOU356
                        ._Net_WeightVolume__Ounces_ = NWOU357
                        ._Product_Volume__Quarts_ = PVQ360
                        ._Product_Volume__Gallons_ = PVG361
                        ._Container_Gross_Volume__Quarts_ = CVQ362
                        ._Container_Gross_Volume__U_S__Gallons_ = CVUSG363
                        ._Product_Volume__Cubic_Inches_ = PVI364
                        ._Product_Volume__Cubic_Feet_ = PVF365
                        ._Product_Volume__Cubic_Yards_ = PVY366
                        ._Container_Gross_Volume__Cubic_Inches_ = CVI367
                        ._Container_Gross_Volume__Cubic_Feet_ = CVF368
                        ._Container_Gross_Volume__Cubic_Yards_ = CVY369
                        ._Amount_payable__local_currency_ = APC390
                        ._Amount_payable__with_ISO_currency_code_ = API391
                        ._Amount_payable_per_single_item__local_currency_ = APSC392
                        ._Amount_payable_per_single_item__with_ISO_currency_code_ = APSI393
                        .Customer_Purchase_Order_Number = CusPON400
                        .Consignment_Number = CON401
                        .Bill_of_Lading_number = BOL402
                        .Routing_code = RC403
                        ._Ship_ToDeliver_To_Location_Code__Global_Location_Number_ = STDL410
                        ._Bill_ToInvoice_Location_Code__Global_Location_Number_ = BTOI411
                        ._Purchase_From_Location_Code__Global_Location_Number_ = PF412
                        ._Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_ = SFDL413
                        ._Identification_of_a_physical_location__Global_Location_Number_ = SFDL414
                        ._Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_ = STDP420
                        ._Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_ = STDPTHREE421
                        ._Country_of_Origin__ISO_country_code_ = coo422
                        .Country_or_countries_of_initial_processing = coIP423
                        .Country_of_processing = COP424
                        .Country_of_disassembly = COD425
                        .Country_of_full_process_chain = COFPCH426
                        ._NATO_Stock_Number__NSN_ = NATOSN7001
                        .UNECE_Meat_Carcasses_and_cuts_classification = UNECE7002
                        .expiration_date_and_time = EDaT7003
                        .Active_Potency = AP7004
                        .Processor_approval_ = PA703
                        ._Roll_Products__WidthLengthCore_DiameterDirectionSplices = RP8001
                        .Mobile_phone_identifier = MPI8002
                        .Global_Returnable_Asset_Identifier = GRTI8003
                        .Global_Individual_Asset_Identifier = GIAI8004
                        .Price_per_Unit_of_Measure = PpUoM8005
                        .identification_of_the_components_of_an_item = iocoi8006
                        .International_Bank_Account_Number = IBAN8007
                        .Datetime_of_production = DToP8008
                        .Global_Service_Relationship_Number = GSRN8018
                        .Payment_slip_reference_number = PsrN8020
                        .Coupon_Extended_Code_Number_System_and_Offer = CexC8100
                        .Coupon_Extended_Code_Number_System_Offer_End_of_Offer = CexC8101
                        .Coupon_Extended_Code_Number_System_preceded_by_0 = CexC8102
                        ._Coupon_code_ID__North_America_ = CCID8110
                        .Extended_Packaging_URL = ExPurl8200
                        .Mutually_Agreed_Between_Trading_Partners = MAc90
                        .Internal_Company_Codes1 = icc91
                        .Internal_Company_Codes2 = icc92
                        .Internal_Company_Codes3 = icc93
                        .Internal_Company_Codes4 = icc94
                        .Internal_Company_Codes5 = icc95
                        .Internal_Company_Codes6 = icc96
                        .Internal_Company_Codes7 = icc97
                        .Internal_Company_Codes8 = icc98
                        .Internal_Company_Codes9 = icc99
                    End With

                    ' Adding the row gives it the Added state, which Update turns into an insert.
                    Me.DBBarDataSet.idata.AddidataRow(datarow)
                    Try
                        Me.Validate()
                        Me.BindingSource2.EndEdit()
                        ' Only idata is sent here, and no AcceptChanges follows. On success the
                        ' adapter marks the sent rows Unchanged itself. If Update throws, the row
                        ' stays Added in idata, codecompletedbool stays False and the grid is not
                        ' cleared on the next scan.
                        Me.IdataTableAdapter1.Update(Me.DBBarDataSet.idata)
                        codecompletedbool = True

                    Catch ex1 As Exception
                        MsgBox(ex1.Message)
                    End Try


                End If


                Try
                    ' Errors here are swallowed so that a failure to start Timer4 or to focus
                    ' TextBox1 cannot stop the reset below.
                    Timer4.Enabled = True
                    Timer4.Start()
                    TextBox1.Focus()
                Catch ex1 As Exception

                End Try
                ' The pallet is closed and its fields dropped, so the next SSCC scan starts from
                ' an empty scannedfields.
                codeboo = False
                scannedfields.Clear()
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
