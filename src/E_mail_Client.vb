''' <summary>
''' Sends one message through an SmtpClient and reports success, or the exception's text, in a
''' message box.
''' </summary>
Public Class E_mail_Client

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' No host or port is set here, so they come from the application's mail settings, and
            ' TextBox1 is used as both the login and the sender.
            Using Client As New Net.Mail.SmtpClient With {.Credentials = New Net.NetworkCredential(TextBox1.Text, TextBox2.Text)},
                  Mail As New Net.Mail.MailMessage(TextBox1.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text)
                Client.Send(Mail)
            End Using
            MsgBox("The e-mail was sent.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
