<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class System_Information
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientSize = New System.Drawing.Size(400, 160)
        Me.Controls.Add(Me.ListBox1)
        Me.Text = "Win.Privacy | System Information"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As ListBox
End Class
