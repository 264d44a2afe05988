Imports System.IO
Imports System.Text
Imports System.Data.OleDb
Imports System.Threading
Imports System.Media
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.ComponentModel

Imports Point = System.Drawing.Point
Imports Font = System.Drawing.Font
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProcessorApprovalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RollProductsWidthLengthCoreDiameterDirectionSplicesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobilePhoneIdentifierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlobalReturnableAssetIdentifierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlobalIndividualAssetIdentifierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePerUnitOfMeasureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdentificationOfTheComponentsOfAnItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternationalBankAccountNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatetimeOfProductionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlobalServiceRelationshipNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentSlipReferenceNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CouponExtendedCodeNumberSystemAndOfferDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CouponExtendedCodeNumberSystemOfferEndOfOfferDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CouponExtendedCodeNumberSystemPrecededBy0DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CouponCodeIDNorthAmericaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtendedPackagingURLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MutuallyAgreedBetweenTradingPartnersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternalCompanyCodes9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Declare inside a class is implicitly Shared. It reads the physical key state at the moment
    ''' of the call, whichever window has focus and whether or not the key message has been
    ''' processed yet. The Win32 result is 16 bits wide and the key-down flag is &amp;H8000, so test
    ''' with And &amp;H8000 rather than a sign check on this 32-bit Integer.
    ''' </summary>
    Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal key As Integer) As Integer
    ''' <summary>
    ''' Typed As Object, so members called on these are bound at run time. Such calls compile only
    ''' with Option Strict Off, and a misspelt member or wrong argument count fails only when the
    ''' line runs.
    ''' </summary>
    Public APP As Object
    Public worksheet As Object
    Public workbook As Object
    Dim sscccode As String
    Dim krajina As String
    Dim codebg As String
    Dim restcodebg As String
    Dim datemoj As String
    ''' <summary>
    ''' Font resolves to System.Drawing.Font through the alias import. A Font holds a GDI handle and
    ''' is IDisposable, and replacing this reference does not release the old one.
    ''' </summary>
    Dim fontA As Font
    ''' <summary>
    ''' A Const is folded in at compile time and passed as a plain Integer. Nothing checks it
    ''' against what the receiving late-bound member expects.
    ''' </summary>
    Const xlThick As Integer = 2
    Dim mousepos As String
    ''' <summary>
    ''' Double fields start at 0, so a difference taken before both have been set measures from 0,
    ''' not from a real start.
    ''' </summary>
    Dim timestart As Double
    Dim timestop As Double
End Class
