''' <summary>
''' Each command of the popup menu as the main window opens it, its dialog driven through its
''' fields and buttons against the terminal stand-in.
''' </summary>
Public Class DialogTests
    Inherits ProgramWindow

    Public Sub New()
        MyCOMPort = Terminal.Port
        cBaudRate = 19200
        mPswdM = False
    End Sub

    <Fact>
    Public Sub DownloadProgramSendsWhatTheDriverSendsForTheTemplate()
        Dim File As String = Scratch()
        FillTemplate()
        mModified = True
        Assert.True(SaveCurrentVal(File))
        Forget("M")
        ' Every form the command shows gets its OK button pressed, and the test expects exactly
        ' one message, "Transmit O.K.".
        Using Boxes As New Modal(Sub(F) Modal.Press(F, "OK"))
            Command("ProgramToolStripMenuItem")
            Assert.Equal({"Transmit O.K."}, Boxes.Messages)
        End Using
        Dim FromDialog() As Byte = Received("M")

        ' The capture is cleared again so that the second Received holds only the driver's send.
        Forget("M")
        Assert.True(New ControlBCP7000 With {.PortName = Terminal.Port}.DownloadProgram("", File))
        Assert.Equal(Received("M"), FromDialog)
    End Sub

    ''' <summary>
    ''' Test buzzer, save the values to a .dts file, open it again, then download them: the clock
    ''' as BCD, the buzzer, backlight and power-off values and the prompting time high byte first.
    ''' </summary>
    <Fact>
    Public Sub SettingTestsTheBuzzerKeepsDtsFilesAndDownloads()
        Dim Dts As String = Scratch(".dts")
        Dim Opened As Integer
        Forget("T") : Forget("S")
        Using Boxes As New Modal(Sub(F)
                                     ' Any form other than the settings dialog is taken as a file
                                     ' dialog and given the same .dts path, so the save and the
                                     ' open both use one file.
                                     If TypeOf F IsNot sfrmSettings Then Modal.Choose(Dts)(F) : Return
                                     Dim S = CType(F, sfrmSettings)
                                     ' These values show up in the file and in the download as 78
                                     ' 1E 05 01 2C: 120, 30 and 5 take one byte each, and 300
                                     ' takes two bytes, high byte first (&H01, &H2C).
                                     S.TrackBar1.Value = 120 : S.TrackBar2.Value = 30 : S.TrackBar3.Value = 5 : S.TrackBar4.Value = 300
                                     ' The four clicks give the four messages in the order
                                     ' asserted below; this one sends TrackBar1's 120 under "T",
                                     ' as the assert on Received("T") shows.
                                     S.bnOK.PerformClick()
                                     S.Button2.PerformClick()
                                     ' The two values are changed before the reopen, so the reopen
                                     ' must bring back 120 and 300 from the file rather than keep
                                     ' 1 and 2.
                                     S.TrackBar1.Value = 1 : S.TrackBar4.Value = 2
                                     S.Button1.PerformClick()
                                     ' The two bar values are packed into one number for a single
                                     ' assert: 120 * 10000 + 300 = 1200300.
                                     Opened = S.TrackBar1.Value * 10000 + S.TrackBar4.Value
                                     S.Button3.PerformClick()
                                 End Sub)
            Command("SettingToolStripMenuItem")
            Assert.Equal({"OK.", "O.K.", "OK.", "OK."}, Boxes.Messages)
        End Using
        Assert.Equal({CByte(120)}, Received("T"))
        ' Only the text after the first 14 characters is compared; it is the hex of the five
        ' values saved above.
        Assert.Equal("781E05012C", IO.File.ReadAllText(Dts).Substring(14))
        Assert.Equal(1200300, Opened)
        Dim Sent() As Byte = Received("S")
        ' Byte 6 is the year as BCD, for example 2026 gives (26 \ 10) * 16 + 6 = &H26, the same
        ' clock layout as the driver's DownloadRTC.
        Assert.Equal(CByte(((Now.Year - 2000) \ 10) * 16 + Now.Year Mod 10), Sent(6))
        ' After the seven clock bytes come the values the reopen restored, not the 1 and 2 typed
        ' before it.
        Assert.Equal(New Byte() {&H78, &H1E, &H5, &H1, &H2C}, Sent.Skip(7).ToArray())
    End Sub

    <Fact>
    Public Sub ChangePasswordNeedsTheSameNewPasswordTwice()
        Forget("C")
        Using Boxes As New Modal(Sub(F)
                                     Dim P = CType(F, sfrmPassword)
                                     P.tbNewPassword.Text = "1234"
                                     ' A mismatched confirmation comes first; it draws the
                                     ' reconfirm message and leaves the dialog open for the second
                                     ' OK.
                                     P.tbConfirmPassword.Text = "4321"
                                     P.bnOK.PerformClick()
                                     P.tbConfirmPassword.Text = "1234"
                                     P.bnOK.PerformClick()
                                 End Sub)
            Command("ChangePasswordToolStripMenuItem")
            Assert.Equal({"Please reconfirm your password !", "OK."}, Boxes.Messages)
        End Using
        ' The new password goes out padded with spaces to ten characters.
        Assert.Equal("1234      ", Text.Encoding.ASCII.GetString(Received("C")))
        Assert.Equal("1234", mPassword)
        ' The terminal is set back to an empty password, the one the other tests log in with.
        Assert.True(New ControlBCP7000 With {.PortName = Terminal.Port}.ChangePassword("1234", ""))
    End Sub

    <Fact>
    Public Sub UpdateKernelSendsTheSixFilesOfTheChosenFolder()
        Dim Folder As String = KernelFolder()
        Forget("I")
        Using Boxes As New Modal(Sub(F)
                                     ' Any form other than the update dialog, such as the final
                                     ' message box, is closed with OK.
                                     If TypeOf F IsNot sfrmUpdate Then Modal.Press(F, "OK") : Return
                                     CType(F, sfrmUpdate).FolderBrowserDialog1.SelectedPath = Folder
                                     CType(F, sfrmUpdate).bnOK.PerformClick()
                                 End Sub)
            Command("UpdateKernelToolStripMenuItem")
            Assert.Equal({"OK."}, Boxes.Messages)
        End Using
        ' 4 * &H8000 + &H3000 + &H5F00 = 167680 bytes, the same total as the driver's UpdateKernel
        ' test for the six files.
        Assert.Equal(4 * &H8000 + &H3000 + &H5F00, Received("I").Length)
    End Sub

    <Fact>
    Public Sub KernelVersionShowsTheTerminalsText()
        Dim Shown As String = Nothing
        Using New Modal(Sub(F)
                            Dim K = CType(F, sfrmKernelVersion)
                            Assert.Equal(Terminal.Port, K.cbbCOMPorts.Text)
                            K.bnOK.PerformClick()
                            ' The label is read after OK has asked the terminal and before Cancel
                            ' closes the dialog.
                            Shown = K.lbVersion.Text
                            K.bnCancel.PerformClick()
                        End Sub)
            Command("FirmwareVersionToolStripMenuItem")
        End Using
        Assert.Equal("KERNEL V1.00", Shown)
    End Sub

    <Fact>
    Public Sub UserIDShowsTheWordThatComesBack()
        Dim Shown As String = Nothing
        Forget("h")
        Using New Modal(Sub(F)
                            ' Forms before the user ID dialog get the UserTable handler, the same
                            ' one the driver test uses for an empty user table.
                            If TypeOf F IsNot sfrmUserID Then UserTable()(F) : Return
                            CType(F, sfrmUserID).bnOK.PerformClick()
                            Shown = CType(F, sfrmUserID).lbResult.Text
                            CType(F, sfrmUserID).bnCancel.PerformClick()
                        End Sub)
            Command("UserIDToolStripMenuItem")
        End Using
        Assert.Equal("OK", Shown)
        ' 1024 bytes is 64 entries at the 16 bytes a user that the driver's UserList test
        ' describes.
        Assert.Equal(1024, Received("h").Length)
    End Sub

    ''' <summary>
    ''' Receives into a new file and shows the records, split at the delimiter that sfrmDelimiter
    ''' sets; then appends a second time without the view; then a wrong password gets "Failed!".
    ''' </summary>
    <Fact>
    Public Sub ReceiveDataWritesTheDataFileAndShowsTheRecords()
        Dim File As String = Scratch()
        Dim Records() As Byte = IO.File.ReadAllBytes(Environment.GetEnvironmentVariable("RECORDS"))
        Dim Grid As New List(Of Size)
        Using Boxes As New Modal(Sub(F)
                                     ' The forms of one receive are told apart by type: the browse
                                     ' dialog, the records view, the delimiter dialog, and
                                     ' anything else, which is treated as the file dialog.
                                     Select Case True
                                         Case TypeOf F Is sfrmBrowse
                                             Dim B = CType(F, sfrmBrowse)
                                             ' bnFile opens the file dialog, which falls to the
                                             ' Case Else branch and is given the new file.
                                             B.bnFile.PerformClick()
                                             B.rbOverwrite.Checked = True
                                             B.ckbView.Checked = True
                                             B.bnOK.PerformClick()
                                         Case TypeOf F Is sfrmRecords
                                             Dim R = CType(F, sfrmRecords)
                                             ' The grid size is taken before and after the
                                             ' delimiter change: 4 columns by 3 rows at first,
                                             ' then 1 column by 3 rows once the delimiter count is
                                             ' "0".
                                             Grid.Add(New Size(R.dgvRecords.Columns.Count, R.dgvRecords.Rows.Count))
                                             R.bnDelimiter.PerformClick()
                                             Grid.Add(New Size(R.dgvRecords.Columns.Count, R.dgvRecords.Rows.Count))
                                             R.bnClose.PerformClick()
                                         Case TypeOf F Is sfrmDelimiter
                                             CType(F, sfrmDelimiter).cbDelimiter.Text = "0"
                                             CType(F, sfrmDelimiter).Button1.PerformClick()
                                         Case Else
                                             Modal.Choose(File)(F)
                                     End Select
                                 End Sub)
            Command("receiveDataToolStripMenuItem")
        End Using
        Assert.Equal(Records, IO.File.ReadAllBytes(File))
        Assert.Equal({New Size(4, 3), New Size(1, 3)}, Grid)

        ' No file is chosen this time; the doubled file content in the last assert shows the
        ' append went to the file of the first receive.
        Using Boxes As New Modal(Sub(F)
                                     CType(F, sfrmBrowse).rbAppend.Checked = True
                                     CType(F, sfrmBrowse).ckbView.Checked = False
                                     CType(F, sfrmBrowse).bnOK.PerformClick()
                                 End Sub)
            Command("receiveDataToolStripMenuItem")
            Assert.Equal({"OK."}, Boxes.Messages)
        End Using
        Using Boxes As New Modal(Sub(F)
                                     CType(F, sfrmBrowse).tbPassword.Text = "wrong"
                                     CType(F, sfrmBrowse).bnOK.PerformClick()
                                     ' After a failed OK the dialog is still open, so Cancel is
                                     ' needed to close it.
                                     CType(F, sfrmBrowse).bnCancel.PerformClick()
                                 End Sub)
            Command("receiveDataToolStripMenuItem")
            Assert.Equal("Failed!", Boxes.Messages.Last())
        End Using
        ' The failed receive added nothing: the file holds exactly the two good copies of the
        ' records.
        Assert.Equal(Records.Concat(Records).ToArray(), IO.File.ReadAllBytes(File))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsNameAndVersion()
        Dim Shown As String = Nothing
        Using New Modal(Sub(F)
                            Dim A = CType(F, AboutBox)
                            Shown = A.LabelProductName.Text & " " & A.LabelVersion.Text
                            A.OKButton.PerformClick()
                        End Sub)
            Command("aboutToolStripMenuItem")
        End Using
        Assert.Equal("BCP7000 Version 1.0.0.0", Shown)
    End Sub
End Class
