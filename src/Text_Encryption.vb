''' <summary>
''' Puts in TextBox2 the SHA-512 digest of TextBox1's UTF-8 bytes, written as 128 lowercase hex
''' digits.
''' </summary>
Public Class Text_Encryption

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using Sha512 As Security.Cryptography.SHA512 = Security.Cryptography.SHA512.Create()
            TextBox2.Text = String.Concat(Sha512.ComputeHash(System.Text.Encoding.UTF8.GetBytes(TextBox1.Text)).Select(Function(b) b.ToString("x2")))
        End Using
    End Sub
End Class
