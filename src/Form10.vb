Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Je()
        ' M1.s writes the trial text here only when it locks; otherwise it stands on Form1's toolbar.
        If Label10.Text = String.Empty Then Label10.Text = Form1.ToolStripLabel1.Text
    End Sub

    Private Sub Form10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        M1.keydown()
    End Sub

    ''' <summary>
    ''' The check runs on Timer1's tick; M1.h stops the timer when it is done.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Transactionid.BackColor = SystemColors.Window
        Label3.Text = String.Empty
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        M1.h()
    End Sub

    ''' <summary>
    ''' M1.h starts this timer with a random delay after a refused key.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        Label3.ForeColor = Color.Red
        Label3.Text = t5405
    End Sub

    ''' <summary>
    ''' Writes MyXML.xml beside the exe in the form M1.xml and M1.s read back: one value a line.
    ''' </summary>
    Public Sub generated()
        If My.Settings.registrationdate = Nothing Then
            My.Settings.registrationdate = CStr(Date.Now)
        End If
        Dim settings As New XmlWriterSettings
        settings.Indent = True
        settings.NewLineChars = vbCrLf
        Using writer As XmlWriter = XmlWriter.Create(Application.StartupPath + "/MyXML.xml", settings)
            writer.WriteStartDocument()
            writer.WriteComment("XML Database.")
            writer.WriteStartElement("Data")
            writer.WriteElementString("driveSerial", driveSerial)
            writer.WriteElementString("registrationdate", My.Settings.registrationdate)
            writer.WriteElementString("ProductName", My.Application.Info.AssemblyName)
            writer.WriteElementString("company", My.Settings.company)
            writer.WriteElementString("Transactionid", Transactionid.Text)
            writer.WriteEndDocument()
        End Using
    End Sub

End Class
