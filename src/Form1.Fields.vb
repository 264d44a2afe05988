' Declares the form's shared state (barcode buffers, status text builders, flags and lookup
' tables), together with its constructor and disposal.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private barcodelisti1i2 As New Dictionary(Of Integer, String)()
    ' To accumulate the text.
    Private barcodelist As New List(Of String)()
    Private barcodedecode As New System.Text.StringBuilder()
    Private lastkeypress As Double = 0
    ' M1.s appends the status texts here.
    Public output As New System.Text.StringBuilder()
    Public output2 As New System.Text.StringBuilder()
    Public output3 As New System.Text.StringBuilder()
    Public output4 As New System.Text.StringBuilder()

    Dim buffer As String = ""
    ''' <summary>
    ''' Starts as the folder the application was launched from; it is public, so other code can read
    ''' or replace it.
    ''' </summary>
    Public path As String = Application.StartupPath
    Dim codeboo As Boolean = False
    Dim scannedfields As New List(Of List(Of String))


    Dim gtinboo As Boolean = False
    Dim gtinbootemp As Boolean = False
    Dim alreadyinDB As Integer = 0
    Private alreadysscc As Boolean = False
    Dim codecompletedbool As Boolean = False
    Dim aliasdic As New Dictionary(Of String, String)
    Dim CurrentPage As Integer = 1
    Dim y As Integer = 0
    Dim dg As New DataGridView
    Dim tooltip1 As New ToolTip

    ''' <summary>
    ''' InitializeComponent runs first so the designer-created controls exist before anything uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' components throws.
        Try
            ' Components are disposed only on an explicit Dispose call, not during finalization,
            ' and only when the designer created the container.
            If (disposing AndAlso (components IsNot Nothing)) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
