''' <summary>
''' Lists the running processes on load and ends the selected one on Button1, then lists them again,
''' while Timer1 shows CPU and memory load in Label1.
''' </summary>
Public Class Task_Manager
    ''' <summary>
    ''' One counter is kept for the form's lifetime, because a rate counter's first NextValue
    ''' reports 0.
    ''' </summary>
    Private ReadOnly Cpu As New PerformanceCounter("Processor", "% Processor Time", "_Total")

    Private Sub FillList() Handles MyBase.Load
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(Process.GetProcesses())
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox("Select a process first.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            CType(ListBox1.SelectedItem, Process).Kill()
            FillList()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        With My.Computer.Info
            ' RAM shows the used share: with 16 GB in total and 4 GB available, 100 - 4*100/16
            ' gives 75 %.
            Label1.Text = "CPU: " & CInt(Cpu.NextValue()) & " %   RAM: " & CInt(100 - .AvailablePhysicalMemory * 100 / .TotalPhysicalMemory) & " %"
        End With
    End Sub
End Class
