''' <summary>
''' Exit ends the process, so it runs in a process of its own: this assembly started with the
''' arguments "exit" and a template file, with its settings in a folder of the test's own.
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
End Class

''' <summary>
''' The child process of ExitTests (arguments: exit, the template file, the port): the main window
''' as the program starts it, the connection and template changed as the dialogs and the editor
''' change them, then Exit, answered Yes to saving, with the file name for the save dialog.
''' </summary>
Public Module ExitRun
    Public Function Main(ByVal Args() As String) As Integer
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
End Module
