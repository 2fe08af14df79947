<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class E_mail_Client
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "From:"
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Text = "Password:"
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Text = "To:"
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Text = "Subject:"
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Text = "Message:"
        Me.TextBox1.Location = New System.Drawing.Point(115, 12)
        Me.TextBox1.Size = New System.Drawing.Size(300, 20)
        Me.TextBox2.Location = New System.Drawing.Point(115, 38)
        Me.TextBox2.Size = New System.Drawing.Size(300, 20)
        Me.TextBox2.UseSystemPasswordChar = True
        Me.TextBox3.Location = New System.Drawing.Point(115, 64)
        Me.TextBox3.Size = New System.Drawing.Size(300, 20)
        Me.TextBox4.Location = New System.Drawing.Point(115, 90)
        Me.TextBox4.Size = New System.Drawing.Size(300, 20)
        Me.TextBox5.Location = New System.Drawing.Point(115, 116)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Size = New System.Drawing.Size(300, 150)
        Me.Button1.Location = New System.Drawing.Point(315, 275)
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.Text = "Send"
        Me.ClientSize = New System.Drawing.Size(427, 312)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Button1})
        Me.Text = "Win.Privacy | E-mail Client"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Button1 As Button
End Class
