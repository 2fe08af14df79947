''' <summary>
''' A menu form where each of the five buttons opens one tool window with Show, which returns at
''' once so this menu stays usable.
''' </summary>
Public Class Extra_Tools

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System_Information.Show()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Task_Manager.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Text_Encryption.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Website_Blocker.Show()
    End Sub

    ''' <summary>
    ''' Each handler is bound to its button by the Handles clause, not by its place in the file, so
    ''' Button3 can follow Button5.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        E_mail_Client.Show()
    End Sub
End Class
