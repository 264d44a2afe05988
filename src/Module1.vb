' Holds the state shared across the program: a table of identifier descriptions and expected
' lengths, the lists of identifier codes, a numpad key-to-digit map, two table adapters, and one
' string slot per identifier. ini and ini2 fill the lookup tables and must run before anything
' reads array or code, because until then their elements are Nothing and 0. bothscanners switches
' Form1 between two input modes that run on timers. While the window is minimized, Timer1 and
' Timer2 run; otherwise Timer4 runs and TextBox1 is given focus. Each initializer disables the
' other mode's timers, so after either call only that mode's timers are enabled.
Imports System.Data.SqlServerCe
Module Module1

    Public com As String


    ''' <summary>
    ''' The first dimension is indexed by identifier number. ini writes column 0 with a description
    ''' and column 1 with the field length as a string, so row 17 holds "Expiration Date (YYMMDD)"
    ''' and "6". Only columns 0 and 1 are ever written. Rows that ini skips stay Nothing, so looking
    ''' up an unlisted number within bounds returns Nothing. A number above 8200 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public array(8200, 8200) As String
    ''' <summary>
    ''' These adapters for the DBBarDataSet tables are built by the module's field initializers
    ''' before first use, so every caller works through these same two instances.
    ''' </summary>
    Public fdateTableAdapter As BDB.DBBarDataSetTableAdapters.fdateTableAdapter = New DBBarDataSetTableAdapters.fdateTableAdapter()
    Public pocetspusteniTableAdapter As BDB.DBBarDataSetTableAdapters.pocetspusteniTableAdapter = New DBBarDataSetTableAdapters.pocetspusteniTableAdapter()

    Public showc4boolean As Boolean = False
    Public showc2boolean As Boolean = False
    ''' <summary>
    ''' Every identifier the program recognizes, kept as text so the leading zeros of "01" and "02"
    ''' survive. Converted to Integer they become rows 1 and 2 of array. The order is not numeric:
    ''' "703" follows "7004".
    ''' </summary>
    Public listcodes As String() = New String() {"01", "02", "10", "11", "13", "15", "17", "20", "21", "22", "23", "30", "37", "240", "241", "242", "250", "251", "252", "253", "254", "255", "310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "390", "391", "392", "393", "400", "401", "402", "403", "410", "411", "412", "413", "414", "420", "421", "422", "423", "424", "425", "426", "7001", "7002", "7003", "7004", "703", "8001", "8002", "8003", "8004", "8005", "8006", "8007", "8008", "8018", "8020", "8100", "8101", "8102", "8110", "8200"}
    ''' <summary>
    ''' The run of listcodes from "310" to "393", in the same order. ini gives every one of these
    ''' rows a length of "6", and their descriptions are the measurement and amount fields.
    ''' </summary>
    Public listconversotioncodes As String() = New String() {"310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "390", "391", "392", "393"}
    ''' <summary>
    ''' Only the numpad key codes (Keys.NumPad0 to Keys.NumPad9, 96 to 105) are given values, by
    ''' ini2. All lower indices stay at the Integer default of 0, which makes an unset index
    ''' indistinguishable from one mapped to 0.
    ''' </summary>
    Public code(Keys.NumPad9) As Integer
    Public time3 As Integer = 100
    ''' <summary>
    ''' Lists the same indices that ini2 fills, in order, so code(cisla(i)) = i. For example,
    ''' code(cisla(3)) = code(Keys.NumPad3) = 3.
    ''' </summary>
    Public cisla() As Integer = {Keys.NumPad0, Keys.NumPad1, Keys.NumPad2, Keys.NumPad3, Keys.NumPad4, Keys.NumPad5, Keys.NumPad6, Keys.NumPad7, Keys.NumPad8, Keys.NumPad9}

    ''' <summary>
    ''' Keeps the input mode in step with the window. A minimized Form1 gets direct mode, and any
    ''' other state, normal or maximized, gets textbox mode. Each branch runs its initializer only
    ''' when that mode's own timer is off, so repeated calls with an unchanged window state change
    ''' nothing.
    ''' </summary>
    Sub bothscanners()

        If Form1.WindowState = FormWindowState.Minimized Then

            ' Timer1 being enabled serves as the flag for direct mode, so once it is on the
            ' initializer is not run again.
            If Form1.Timer1.Enabled = False Then

                directscannerinitalization()

            End If
        Else

            ' Timer4 plays the same role for textbox mode; without this check every call would
            ' pull focus back to TextBox1.
            If Form1.Timer4.Enabled = False Then

                textboxdirectscanerinitalization()

            End If

        End If


    End Sub

    ''' <summary>
    ''' Enables direct mode by running Timer1 and Timer2 and stopping Timer4. RadioButton1 is
    ''' cleared because it reflects whether textbox mode holds focus, and textbox mode is now off.
    ''' </summary>
    Sub directscannerinitalization()
        Form1.Timer1.Enabled = True
        Form1.Timer2.Enabled = True
        Form1.Timer2.Start()
        Form1.Timer4.Stop()
        Form1.Timer4.Enabled = False
        Form1.RadioButton1.Checked = False
    End Sub

    ''' <summary>
    ''' The mirror of directscannerinitalization: Timer4 runs, Timer1 and Timer2 are stopped, then
    ''' TextBox1 is asked for focus.
    ''' </summary>
    Sub textboxdirectscanerinitalization()
        Form1.Timer4.Enabled = True
        Form1.Timer4.Start()
        Form1.Timer1.Stop()
        Form1.Timer1.Enabled = False
        Form1.Timer2.Enabled = False
        Form1.Timer2.Stop()
        Form1.TextBox1.Focus()
        ' Focus does not always succeed, for example when the control cannot receive focus.
        ' RadioButton1 is therefore set from Focused, the actual outcome, and not assumed to be
        ' checked.
        If Form1.TextBox1.Focused = True Then
            Form1.RadioButton1.Checked = True
        Else
            Form1.RadioButton1.Checked = False

        End If
    End Sub


    ''' <summary>
    ''' Fills the description and length columns of array, one row per identifier number, with each
    ''' row written independently so their order here does not matter. Lengths are stored as text,
    ''' so a reader needs a conversion such as CInt(array(10, 1)), which gives 20 for "Batch
    ''' NumberS". Some descriptions end in spaces (rows 253, 255, 316, 333 and 7004), which affects
    ''' exact string comparison and display width.
    ''' </summary>
    Sub ini()

        ' Rows use the plain number as index, so the text codes "01" and "02" in listcodes land on
        ' rows 1 and 2 once converted.
        array(0, 0) = "Serial Shipping Container Code"
        array(0, 1) = "14"

        array(1, 0) = "Shipping Container Code"
        array(1, 1) = "14"

        array(2, 0) = "GTIN"
        array(2, 1) = "14"


        array(10, 0) = "Batch NumberS"
        array(10, 1) = "20"


        array(11, 0) = "Production Date (YYMMDD)"
        array(11, 1) = "6"

        array(13, 0) = "Packaging Date (YYMMDD)"
        array(13, 1) = "6"


        array(15, 0) = "Sell By Date (YYMMDD)"
        array(15, 1) = "6"

        array(17, 0) = "Expiration Date (YYMMDD)"
        array(17, 1) = "6"

        array(20, 0) = "Product Variant"
        array(20, 1) = "2"

        array(21, 0) = "Serial Number"
        array(21, 1) = "20"

        array(22, 0) = "HIBCC Quantity, Date, Batch and Link"
        array(22, 1) = "29"


        array(23, 0) = "Lot Number"
        array(23, 1) = "19"

        array(30, 0) = "Quantity Each"
        array(30, 1) = "8"


        array(37, 0) = "Quantity"
        array(37, 1) = "8"


        array(240, 0) = "Additional Product Identification"
        array(240, 1) = "30"

        array(241, 0) = "Customer Part Number"
        array(241, 1) = "30"

        array(242, 0) = "Made-to-Order Variation Number"
        array(242, 1) = "6"


        array(250, 0) = "Secondary Serial Number"
        array(250, 1) = "30"


        array(251, 0) = "Reference to Source Entity"
        array(251, 1) = "30"

        array(253, 0) = "Global Document Type Identifier  "
        array(253, 1) = "17"

        array(254, 0) = "GLN Extension Component"
        array(254, 1) = "20"

        array(255, 0) = "Global Coupon Number "
        array(255, 1) = "25"


        array(310, 0) = "Net Weight (Kilograms)"
        array(310, 1) = "6"

        array(311, 0) = "Length, Meters"
        array(311, 1) = "6"

        array(312, 0) = "Width or Diameter (Meters)"
        array(312, 1) = "6"

        array(313, 0) = "Depths ( Meters)"
        array(313, 1) = "6"

        array(314, 0) = "Area (Sq. Meters)"
        array(314, 1) = "6"

        array(315, 0) = "Volume (Liters)"
        array(315, 1) = "6"

        array(316, 0) = "Volume (Cubic Meters) "
        array(316, 1) = "6"


        array(320, 0) = "Net Weight (Pounds)"
        array(320, 1) = "6"

        array(321, 0) = "Product Length/1st Dimension, in inches"
        array(321, 1) = "6"

        array(322, 0) = "Product Length/1st Dimension, in feet"
        array(322, 1) = "6"

        array(323, 0) = "Product Length/1st Dimension, in yards"
        array(323, 1) = "6"

        array(324, 0) = "Product Width/Diameter/2nd Dimension, in inches"
        array(324, 1) = "6"

        array(325, 0) = "Product Width/Diameter/2nd Dimension, in feet"
        array(325, 1) = "6"

        array(326, 0) = "Product Width/Diameter/2nd Dimension, in yards"
        array(326, 1) = "6"

        array(327, 0) = "Product Depth/Thickness/Height/3rd Dimension, in inches"
        array(327, 1) = "6"

        array(328, 0) = "Product Depth/Thickness/Height/3rd Dimension"
        array(328, 1) = "6"

        array(329, 0) = "Product Depth/Thickness/3rd Dimension, in yards"
        array(329, 1) = "6"

        array(330, 0) = "Container Gross Weight (kg)"
        array(330, 1) = "6"

        array(331, 0) = "Container Length/1st Dimension (Meters)"
        array(331, 1) = "6"

        array(332, 0) = "Container Width/Diameter/2nd Dimension (Meters)"
        array(332, 1) = "6"

        array(333, 0) = "Container Depth/Thickness/3rd Dimension (Meters) "
        array(333, 1) = "6"

        array(334, 0) = "Container Area (Square Meters)"
        array(334, 1) = "6"

        array(335, 0) = "Container Gross Volume (Liters)"
        array(335, 1) = "6"

        array(336, 0) = "Container Gross Volume (Cubic Meters)"
        array(336, 1) = "6"

        array(340, 0) = "Container Gross Weight (Pounds)"
        array(340, 1) = "6"

        array(341, 0) = "Container Length/1st Dimension, in inches"
        array(341, 1) = "6"

        array(342, 0) = "Container Length/1st Dimension, in feet"
        array(342, 1) = "6"

        array(343, 0) = "Container Length/1st Dimension in, in yards"
        array(343, 1) = "6"

        array(344, 0) = "Container Width/Diameter/2nd Dimension, in inches"
        array(344, 1) = "6"

        array(345, 0) = "Container Width/Diameter/2nd Dimension, in feet"
        array(345, 1) = "6"

        array(346, 0) = "Container Width/Diameter/2nd Dimension, in yards"
        array(346, 1) = "6"

        array(347, 0) = "Container Depth/Thickness/Height/3rd Dimension, in inches"
        array(347, 1) = "6"

        array(348, 0) = "Container Depth/Thickness/Height/3rd Dimension, in feet"
        array(348, 1) = "6"

        array(349, 0) = "Container Depth/Thickness/Height/3rd Dimension, in yard"
        array(349, 1) = "6"

        array(350, 0) = "Product Area (Square Inches)"
        array(350, 1) = "6"

        array(351, 0) = "Product Area (Square Feet)"
        array(351, 1) = "6"

        array(352, 0) = "Product Area (Square Yards)"
        array(352, 1) = "6"

        array(353, 0) = "Container Area (Square Inches)"
        array(353, 1) = "6"

        array(354, 0) = "Container Area (Square Feet)"
        array(354, 1) = "6"

        array(355, 0) = "Container Area (Square Yards)"
        array(355, 1) = "6"

        array(356, 0) = "Net Weight (Troy Ounces)"
        array(356, 1) = "6"

        array(357, 0) = "Net Weight/Volume (Ounces)"
        array(357, 1) = "6"

        array(360, 0) = "Product Volume (Quarts)"
        array(360, 1) = "6"

        array(361, 0) = "Product Volume (Gallons)"
        array(361, 1) = "6"

        array(362, 0) = "Container Gross Volume (Quarts)"
        array(362, 1) = "6"

        array(363, 0) = "Container Gross Volume (U.S. Gallons)"
        array(363, 1) = "6"

        array(364, 0) = "Product Volume (Cubic Inches)"
        array(364, 1) = "6"

        array(365, 0) = "Product Volume (Cubic Feet)"
        array(365, 1) = "6"

        array(366, 0) = "Product Volume (Cubic Yards)"
        array(366, 1) = "6"

        array(367, 0) = "Container Gross Volume (Cubic Inches)"
        array(367, 1) = "6"

        array(368, 0) = "Container Gross Volume (Cubic Feet)"
        array(368, 1) = "6"

        array(369, 0) = "Container Gross Volume (Cubic Yards)"
        array(369, 1) = "6"


        array(390, 0) = "Amount payable (local currency)"
        array(390, 1) = "6"

        array(391, 0) = "Amount payable (with ISO currency code)"
        array(391, 1) = "6"

        array(392, 0) = "Amount payable per single item (local currency)"
        array(392, 1) = "6"

        array(393, 0) = "Amount payable per single item (with ISO currency code)"
        array(393, 1) = "6"

        array(400, 0) = "Customer PO Number"
        array(400, 1) = "29"


        array(401, 0) = "Consignment(Number)"
        array(401, 1) = "29"


        array(402, 0) = "Bill of Lading number"
        array(402, 1) = "29"


        array(403, 0) = "Routing(code)"
        array(403, 1) = "29"


        array(410, 0) = "Ship To (Deliver To) Location Code using EAN 13 or DUNS Number with leading zeros"
        array(410, 1) = "13"


        array(411, 0) = "Bill To (Invoice To) Location Code using EAN 13 or DUNS Number with leading zeros"
        array(411, 1) = "13"

        array(412, 0) = "Purchase from"
        array(412, 1) = "13"

        array(413, 0) = "Ship for, Deliver for, or Forward to Location Code (Global Location Number)"
        array(413, 1) = "13"

        array(414, 0) = "Identification of a physical location (Global Location Number)"
        array(414, 1) = "13"

        array(420, 0) = "Ship To (Deliver To) Postal Codewithin single postal authority"
        array(420, 1) = "9"

        array(421, 0) = "Ship To (Deliver To) Postal Code with 3-digit ISO Country Code Prefix"
        array(421, 1) = "3"

        array(422, 0) = "Country of Origin (ISO country code)"
        array(422, 1) = "3"

        ' This description embeds a tab followed by "variable", so anything that splits or aligns
        ' descriptions on tabs sees two parts for row 423.
        array(423, 0) = "Country or countries of initial processing" & vbTab & "variable"
        array(423, 1) = "15"

        array(424, 0) = "Country of processing"
        array(424, 1) = "3"

        array(425, 0) = "Country of disassembly"
        array(425, 1) = "3"

        array(426, 0) = "Country of full process chain"
        array(426, 1) = "3"

        array(7001, 0) = "NATO Stock Number (NSN)"
        array(7001, 1) = "13"

        array(7002, 0) = "UN/ECE Meat Carcasses and cuts classification"
        array(7002, 1) = "30"

        array(7003, 0) = "expiration date and time"
        array(7003, 1) = "10"

        array(7004, 0) = "Active Potency "
        array(7004, 1) = "4"

        array(703, 0) = "Processor approval (with ISO country code)"
        array(703, 1) = "30"

        array(8001, 0) = "Roll Products - width, length,core diameter, direction and splices"
        array(8001, 1) = "14"

        array(8002, 0) = "Electronic Serial number for cellular mobile phone"
        array(8002, 1) = "20"

        array(8003, 0) = "Global Returnable Asset Identifier"
        array(8003, 1) = "30"

        array(8004, 0) = "Global Individual Asset Identifier"
        array(8004, 1) = "30"

        array(8005, 0) = "Price per Unit of Measure"
        array(8005, 1) = "6"

        array(8006, 0) = "identification of the components of an item"
        array(8006, 1) = "18"

        array(8007, 0) = "International Bank Account Number"
        array(8007, 1) = "30"

        array(8008, 0) = "Datetime of production"
        array(8008, 1) = "12"

        array(8018, 0) = "Global Service Relationship Number"
        array(8018, 1) = "18"

        array(8020, 0) = "Payment slip reference number"
        array(8020, 1) = "25"

        array(8100, 0) = "Coupon Extended Code: Number System and Offer"
        array(8100, 1) = "6"

        array(8101, 0) = "Coupon Extended Code: Number System, Offer, End of Offer"
        array(8101, 1) = "10"

        array(8102, 0) = "Coupon Extended Code: Number System preceded by 0"
        array(8102, 1) = "2"

        array(8110, 0) = "Coupon code ID (North America)"
        array(8110, 1) = "30"

        ' 8200 is the top index of the first dimension of array, so it is the largest identifier
        ' this table can describe.
        array(8200, 0) = "Extended Packaging URL"
        array(8200, 1) = "70"

        ' Rows 90 to 99 are described here, but listcodes holds no "90" to "99". Anything that
        ' finds identifiers by walking listcodes will not reach these rows.
        array(90, 0) = "Mutually Agreed Between Trading Partners"
        array(90, 1) = "30"

        array(91, 0) = "Internal Company Codes1"
        array(91, 1) = "30"

        array(92, 0) = "Internal Company Codes2"
        array(92, 1) = "30"

        array(93, 0) = "Internal Company Codes3"
        array(93, 1) = "30"

        array(94, 0) = "Internal Company Codes4"
        array(94, 1) = "30"

        array(95, 0) = "Internal Company Codes5"
        array(95, 1) = "30"

        array(96, 0) = "Internal Company Codes6"
        array(96, 1) = "30"

        array(97, 0) = "Internal Company Codes7"
        array(97, 1) = "30"

        array(98, 0) = "Internal Company Codes8"
        array(98, 1) = "30"

        array(99, 0) = "Internal Company Codes9"
        array(99, 1) = "30"


    End Sub

    ''' <summary>
    ''' Must run before code is read, because until then NumPad1 to NumPad9 also read 0. Keys.D5
    ''' (53) sits below the filled range and reads 0, the same as Keys.NumPad0. A key above
    ''' Keys.NumPad9, such as Keys.F1 (112), is out of bounds and throws.
    ''' </summary>
    Sub ini2()

        code(Keys.NumPad0) = 0
        code(Keys.NumPad1) = 1
        code(Keys.NumPad2) = 2
        code(Keys.NumPad3) = 3
        code(Keys.NumPad4) = 4
        code(Keys.NumPad5) = 5
        code(Keys.NumPad6) = 6
        code(Keys.NumPad7) = 7
        code(Keys.NumPad8) = 8
        code(Keys.NumPad9) = 9

    End Sub

    ''' <summary>
    ''' One slot per identifier, named with the identifier number as suffix. Each is Nothing until a
    ''' scan sets it, so readers must handle Nothing as "field not present". Form1.handlebarcode
    ''' clears them all before it sets those of the next record.
    ''' </summary>
    Public G02 As String = Nothing
    ''' <summary>
    ''' The number at the end of each slot name matches its row in array; BN10 goes with row 10,
    ''' whose length is "20".
    ''' </summary>
    Public BN10 As String = Nothing
    Public PrD11 As String = Nothing
    Public PAD13 As String = Nothing
    Public SbD15 As String = Nothing
    Public exD17 As String = Nothing
    Public PVAR20 As String = Nothing

    Public SN21 As String = Nothing
    Public HTBCC22 As String = Nothing

    Public lot23 As String = Nothing

    Public QE30 As String = Nothing
    Public Q37 As String = Nothing

    ''' <summary>
    ''' These ten slots match rows 90 to 99 of array. They form the only group of these slots whose
    ''' numbers have no entry in listcodes.
    ''' </summary>
    Public MAc90 As String = Nothing
    Public icc91 As String = Nothing
    Public icc92 As String = Nothing
    Public icc93 As String = Nothing
    Public icc94 As String = Nothing
    Public icc95 As String = Nothing
    Public icc96 As String = Nothing
    Public icc97 As String = Nothing
    Public icc98 As String = Nothing
    Public icc99 As String = Nothing

    Public API240 As String = Nothing
    Public CPN241 As String = Nothing
    Public MTOVN242 As String = Nothing

    Public SSN250 As String = Nothing
    Public RTSE251 As String = Nothing

    Public GDTI253 As String = Nothing
    Public GLNEX254 As String = Nothing
    Public GCN255 As String = Nothing

    ''' <summary>
    ''' NWK310 pairs with array(310, 0), "Net Weight (Kilograms)", of length "6". The slots from
    ''' here through APSI393 cover exactly the codes in listconversotioncodes.
    ''' </summary>
    Public NWK310 As String = Nothing
    Public LM311 As String = Nothing
    Public WoD312 As String = Nothing
    Public DpM313 As String = Nothing
    Public ASqM314 As String = Nothing
    Public VLit315 As String = Nothing
    Public VCM316 As String = Nothing

    Public NWP320 As String = Nothing
    Public PDLI321 As String = Nothing
    Public PDLF322 As String = Nothing
    Public PDLY323 As String = Nothing
    Public PDW2I324 As String = Nothing
    Public PDW2F325 As String = Nothing
    Public PDW2Y326 As String = Nothing
    Public PDHI327 As String = Nothing
    Public PDHF328 As String = Nothing
    Public PDHY329 As String = Nothing

    Public CGW330 As String = Nothing
    Public CL331 As String = Nothing
    Public CW332 As String = Nothing
    Public CD333 As String = Nothing
    ''' <summary>
    ''' The number sits in the middle of this name, not at its end. This is the slot for row 334,
    ''' "Container Area (Square Meters)".
    ''' </summary>
    Public CA334SQM As String = Nothing
    Public CGVL335 As String = Nothing
    Public CGWCM336 As String = Nothing

    Public CGWP340 As String = Nothing
    Public CLI341 As String = Nothing
    Public CLF342 As String = Nothing
    Public CLY343 As String = Nothing
    Public CWI344 As String = Nothing
    Public CWF345 As String = Nothing
    Public CWY346 As String = Nothing
    Public CDI347 As String = Nothing
    Public CDF348 As String = Nothing
    Public CDY349 As String = Nothing

    Public PASQI350 As String = Nothing
    Public PASQF351 As String = Nothing
    Public PASQY352 As String = Nothing
    Public CASQI353 As String = Nothing
    Public CASQF354 As String = Nothing
    Public CASQY355 As String = Nothing

    Public NWTOU356 As String = Nothing
    Public NWOU357 As String = Nothing

    Public PVQ360 As String = Nothing
    Public PVG361 As String = Nothing
    Public CVQ362 As String = Nothing
    Public CVUSG363 As String = Nothing
    Public PVI364 As String = Nothing
    Public PVF365 As String = Nothing
    Public PVY366 As String = Nothing
    Public CVI367 As String = Nothing
    Public CVF368 As String = Nothing
    Public CVY369 As String = Nothing

    Public APC390 As String = Nothing
    Public API391 As String = Nothing
    Public APSC392 As String = Nothing
    Public APSI393 As String = Nothing

    Public CusPON400 As String = Nothing
    Public CON401 As String = Nothing
    Public BOL402 As String = Nothing
    Public RC403 As String = Nothing

    Public STDL410 As String = Nothing
    Public BTOI411 As String = Nothing
    Public PF412 As String = Nothing
    Public SFDL413 As String = Nothing
    ''' <summary>
    ''' This slot for row 414 reuses the SFDL letters of the row 413 slot above, so the two can only
    ''' be told apart by their numbers.
    ''' </summary>
    Public SFDL414 As String = Nothing

    Public STDP420 As String = Nothing
    Public STDPTHREE421 As String = Nothing
    Public coo422 As String = Nothing
    Public coIP423 As String = Nothing
    Public COP424 As String = Nothing
    Public COD425 As String = Nothing
    Public COFPCH426 As String = Nothing

    Public NATOSN7001 As String = Nothing
    Public UNECE7002 As String = Nothing
    Public EDaT7003 As String = Nothing
    Public AP7004 As String = Nothing
    Public PA703 As String = Nothing
    Public RP8001 As String = Nothing
    Public MPI8002 As String = Nothing
    Public GRTI8003 As String = Nothing
    Public GIAI8004 As String = Nothing
    Public PpUoM8005 As String = Nothing
    Public iocoi8006 As String = Nothing
    Public IBAN8007 As String = Nothing
    Public DToP8008 As String = Nothing
    Public GSRN8018 As String = Nothing
    Public PsrN8020 As String = Nothing
    Public CexC8100 As String = Nothing
    Public CexC8101 As String = Nothing
    Public CexC8102 As String = Nothing
    Public CCID8110 As String = Nothing
    ''' <summary>
    ''' Row 8200 has length "70", the largest value that ini stores in column 1.
    ''' </summary>
    Public ExPurl8200 As String = Nothing


End Module
