<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Website_Blocker
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.TextBox1.Location = New System.Drawing.Point(12, 14)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.Button1.Location = New System.Drawing.Point(218, 12)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Block"
        Me.ClientSize = New System.Drawing.Size(305, 49)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Text = "Win.Privacy | Website Blocker"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
End Class
