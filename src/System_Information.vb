''' <summary>
''' When the form loads, fills the list box once with one line each about the operating system, the
''' machine, the user, the processors, the physical memory and the primary screen.
''' </summary>
Public Class System_Information

    Private Sub System_Information_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With My.Computer.Info
            ' Memory is in bytes and integer-divided by 1048576 (1024 × 1024), so 8589934592 bytes
            ' shows as 8192 MB and any fraction is dropped.
            ListBox1.Items.AddRange(New Object() {
                "Operating System: " & .OSFullName,
                "Version: " & .OSVersion,
                "64-bit: " & Environment.Is64BitOperatingSystem,
                "Machine Name: " & Environment.MachineName,
                "User Name: " & Environment.UserName,
                "Processors: " & Environment.ProcessorCount,
                "Total Physical Memory: " & .TotalPhysicalMemory \ 1048576 & " MB",
                "Available Physical Memory: " & .AvailablePhysicalMemory \ 1048576 & " MB",
                "Screen Resolution: " & Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height})
        End With
    End Sub
End Class
