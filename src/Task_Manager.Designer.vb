<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Task_Manager
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.ListBox1.DisplayMember = "ProcessName"
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Size = New System.Drawing.Size(260, 290)
        Me.Button1.Location = New System.Drawing.Point(172, 310)
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.Text = "End Process"
        Me.Label1.Location = New System.Drawing.Point(12, 315)
        Me.Label1.Size = New System.Drawing.Size(155, 20)
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.ClientSize = New System.Drawing.Size(284, 345)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Text = "Win.Privacy | Task Manager"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
End Class
