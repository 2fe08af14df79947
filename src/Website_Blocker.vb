Public Class Website_Blocker

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Site As String = TextBox1.Text.Trim()
        If Site = "" Then Return
        Try
            ' The leading newline keeps the entry off the file's last line.
            IO.File.AppendAllText(IO.Path.Combine(Environment.SystemDirectory, "drivers\etc\hosts"), Environment.NewLine & "127.0.0.1 " & Site)
            TextBox1.Clear()
            MsgBox(Site & " is blocked.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
