''' <summary>
''' Each test clicks a button on one shown Extra_Tools form, fills the default form instance that
''' opens and checks an effect outside it, such as a killed child process, a mail stored by a local
''' SMTP server or a new hosts-file line. Click pairs each button press with a timer that closes
''' modal forms.
''' </summary>
Public Class ToolTests
    Private ReadOnly Launcher As New Extra_Tools

    Public Sub New()
        Launcher.Show()
    End Sub

    ' Clicks a button while a timer closes the message box that the click may open.
    Private Shared Sub Click(Button As Button)
        Using Closer As New Timer With {.Interval = 500}
            ' Each tick closes every open form whose Modal is True.
            AddHandler Closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
            Closer.Start()
            Button.PerformClick()
        End Using
    End Sub

    Private Shared Function NewFolder(ParamArray Parts As String()) As String
        ' Parts become nested subfolders under a random temp folder, so NewFolder("drivers",
        ' "etc") creates and returns <temp>/<random>/drivers/etc.
        Return IO.Directory.CreateDirectory(IO.Path.Combine({IO.Path.GetTempPath(), IO.Path.GetRandomFileName()}.Concat(Parts).ToArray())).FullName
    End Function

    <Fact> Public Sub SystemInformationListsThisMachine()
        Launcher.Button1.PerformClick()
        Dim Items = String.Join(vbLf, MyProject.Forms.System_Information.ListBox1.Items.Cast(Of String))
        Assert.Contains(Environment.MachineName, Items)
        Assert.Contains("Processors: " & Environment.ProcessorCount, Items)
    End Sub

    <Fact> Public Sub TaskManagerEndsTheSelectedProcess()
        Using Child = Process.Start("sleep", "60")
            Launcher.Button2.PerformClick()
            With MyProject.Forms.Task_Manager
                ' Single picks the listed Process with the child's Id and throws unless exactly
                ' one matches.
                .ListBox1.SelectedItem = .ListBox1.Items.Cast(Of Process).Single(Function(p) p.Id = Child.Id)
                Click(.Button1)
            End With
            Assert.True(Child.WaitForExit(5000))
        End Using
    End Sub

    <Fact> Public Sub EmailClientSendsToTheConfiguredServer()
        Dim Mailbox = NewFolder() & "/mail"
        Using Server = Process.Start("/usr/bin/python3", "-m aiosmtpd -n -l localhost:2525 -c aiosmtpd.handlers.Mailbox " & Mailbox)
            ' Gives the server three seconds to start listening before the form sends.
            Threading.Thread.Sleep(3000)
            Launcher.Button3.PerformClick()
            With MyProject.Forms.E_mail_Client
                .TextBox1.Text = "me@localhost"
                .TextBox3.Text = "you@localhost, them@localhost"
                .TextBox4.Text = "Hello"
                Click(.Button1)
            End With
            Server.Kill()
        End Using
        ' Single demands exactly one file in the mailbox's new folder, so both recipients must
        ' share one stored message.
        Dim Mail = IO.File.ReadAllText(IO.Directory.GetFiles(IO.Path.Combine(Mailbox, "new")).Single())
        Assert.Contains("Subject: Hello", Mail)
        Assert.Contains("them@localhost", Mail)
    End Sub

    <Fact> Public Sub TextEncryptionHashesWithSha512()
        Launcher.Button4.PerformClick()
        With MyProject.Forms.Text_Encryption
            .TextBox1.Text = "abc"
            .Button1.PerformClick()
            Assert.Equal("ddaf35a193617abacc417349ae20413112e6fa4e89a97ea20a9eeee64b55d39a2192992a274fc1a836ba3c23a3feebbd454d4423643ce80e2a9ac94fa54ca49f", .TextBox2.Text)
        End With
    End Sub

    <Fact> Public Sub WebsiteBlockerAppendsToTheHostsFile()
        ' The current directory becomes the random folder two levels above drivers/etc, so the
        ' relative path read below lands inside it.
        Environment.CurrentDirectory = NewFolder("drivers", "etc") & "/../.."
        Launcher.Button5.PerformClick()
        With MyProject.Forms.Website_Blocker
            .TextBox1.Text = "example.com"
            Click(.Button1)
            Click(.Button1) ' the box is empty now and blocks nothing
        End With
        ' The empty first line comes from the newline written before the entry into a file that
        ' did not exist yet.
        Assert.Equal({"", "127.0.0.1 example.com"}, IO.File.ReadAllLines("drivers/etc/hosts"))
    End Sub
End Class
