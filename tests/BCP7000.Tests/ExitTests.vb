''' <summary>
''' Exit ends the process, so it runs in a process of its own: this assembly started with the
''' arguments "exit" and a template file, with its settings in a folder of the test's own. So does
''' a machine without serial ports: a /dev of its own that holds no tty.
''' </summary>
Public Class ExitTests
    <Fact>
    Public Sub ExitStoresTheConnectionAndSavesTheChangedTemplate()
        Dim Home As String = Scratch("")
        Dim File As String = IO.Path.Combine(Home, "changed.bcp")
        IO.Directory.CreateDirectory(Home)
        Dim Start As New ProcessStartInfo("mono", """" & GetType(ExitRun).Assembly.Location & """ exit """ & File & """ " & Terminal.Port) With {.UseShellExecute = False}
        Start.EnvironmentVariables("XDG_DATA_HOME") = Home
        Using Child As Process = Process.Start(Start)
            Assert.True(Child.WaitForExit(60000))
            Assert.Equal(0, Child.ExitCode)
        End Using

        Dim Stored = XDocument.Load(IO.Directory.GetFiles(Home, "user.config", IO.SearchOption.AllDirectories).Single()).Descendants("setting").ToDictionary(Function(S) S.Attribute("name").Value, Function(S) S.Element("value").Value)
        Assert.Equal({Terminal.Port, "9600", "1234", "True"}, {Stored("mComPort"), Stored("mBaudRate"), Stored("mPassword"), Stored("mPswdM")})
        Assert.True(LoadVal(File))
        Assert.Equal("Exit", dMenu(0).Caption)
    End Sub

    <Fact>
    Public Sub ConnectionDialogsOpenWithoutSerialPorts()
        Dim Home As String = Scratch("")
        IO.Directory.CreateDirectory(IO.Path.Combine(Home, "dev"))
        Dim Script As String = "mount -t tmpfs none ""$1/dev"" && for f in null zero random urandom; do touch ""$1/dev/$f"" && mount --bind /dev/$f ""$1/dev/$f""; done && mount --rbind ""$1/dev"" /dev && exec mono ""$0"" noports"
        Dim Start As New ProcessStartInfo("unshare", "-m sh -c '" & Script & "' """ & GetType(ExitRun).Assembly.Location & """ """ & Home & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Start.EnvironmentVariables("XDG_DATA_HOME") = Home
        Using Child As Process = Process.Start(Start)
            Dim Shown As String = Child.StandardOutput.ReadToEnd()
            Assert.True(Child.WaitForExit(60000))
            Assert.Equal(0, Child.ExitCode)
            Assert.Equal("sfrmDownload sfrmSettings sfrmPassword sfrmUpdate sfrmKernelVersion sfrmUserID sfrmBrowse ", Shown)
        End Using
    End Sub
End Class

''' <summary>
''' The child process of ExitTests (arguments: exit, the template file, the port): the main window
''' as the program starts it, the connection and template changed as the dialogs and the editor
''' change them, then Exit, answered Yes to saving, with the file name for the save dialog.
''' </summary>
Public Module ExitRun
    Public Function Main(ByVal Args() As String) As Integer
        If Args.Length = 1 AndAlso Args(0) = "noports" Then Return OpenWithoutPorts()
        If Args.Length <> 3 OrElse Args(0) <> "exit" Then Return 2
        Dim Window As New frmMain
        Window.Show()
        MyCOMPort = Args(2) : cBaudRate = 9600 : mPassword = "1234" : mPswdM = True
        dMenu(0).Caption = "Exit"
        mModified = True
        Using New Modal(Modal.Choose(Args(1)))
            Part(Of ToolStripMenuItem)(Window, "exitToolStripMenuItem").PerformClick()
        End Using
        Return 1
    End Function

    ''' <summary>
    ''' The child of ConnectionDialogsOpenWithoutSerialPorts (argument: noports): opens each
    ''' connection dialog from the main window and prints the name of each that opens with no port.
    ''' </summary>
    Private Function OpenWithoutPorts() As Integer
        Dim Window As New frmMain
        Window.Show()
        mModified = True
        Using New Modal(Sub(F)
                            If Part(Of ComboBox)(F, "cbbCOMPorts").Text = "" Then Console.Write(F.Name & " ")
                            F.Close()
                        End Sub)
            For Each Name In {"ProgramToolStripMenuItem", "SettingToolStripMenuItem", "ChangePasswordToolStripMenuItem", "UpdateKernelToolStripMenuItem", "FirmwareVersionToolStripMenuItem", "UserIDToolStripMenuItem", "receiveDataToolStripMenuItem"}
                Part(Of ToolStripMenuItem)(Window, Name).PerformClick()
            Next
        End Using
        Return 0
    End Function
End Module
