''' <summary>
''' Each public command of the driver against the terminal stand-in, then the error paths they
''' rest on.
''' </summary>
Public Class ControlBCP7000Tests
    Private ReadOnly Ctrl As New ControlBCP7000 With {.PortName = Terminal.Port}

    <Fact>
    Public Sub DownloadProgramSendsTheTemplateFileInItsFixedLayout()
        Dim File As String = Scratch()
        FillTemplate()
        Assert.True(SaveCurrentVal(File))
        Forget("M")

        Assert.True(Ctrl.DownloadProgram("", File))

        Dim Sent() As Byte = Received("M")
        Assert.Equal(12339, Sent.Length)
        ' Menu 2 starts at 2 * 210: Esc, an 18-byte caption padded with zeros, Data, then its items.
        Assert.Equal(3, Sent(420))
        Assert.Equal("Caption2" & New String(Chr(0), 10), Text.Encoding.ASCII.GetString(Sent, 421, 18))
        Assert.Equal(dMenu(2).Data, Sent(439))
        Assert.Equal("Item2.9", Text.Encoding.ASCII.GetString(Sent, 420 + 20 + 9 * 19, 7))
        Assert.Equal(133, Sent(420 + 20 + 9 * 19 + 18))
        Assert.Equal(New Byte() {1, &H3B, &H7C}, Sent.Skip(2100).Take(3).ToArray())
        ' Form 3, field 5 starts at 2103 + 3 * 806 + 6 + 5 * 100.
        Dim F As Integer = 2103 + 3 * 806 + 6 + 5 * 100
        Assert.Equal(New Byte() {dForm(3).DataType(5), dForm(3).InputSource(5), 0, dForm(3).MaxLength(5), dForm(3).MinLength(5)}, Sent.Skip(F).Take(5).ToArray())
        Assert.Equal("Prompt35", Text.Encoding.ASCII.GetString(Sent, F + 5, 8))
        Assert.Equal("InitialValue35", Text.Encoding.ASCII.GetString(Sent, F + 24, 14))
        Assert.Equal("Suffix35", Text.Encoding.ASCII.GetString(Sent, F + 86, 8))
        Assert.Equal(dForm(3).AutoENTER(5), Sent(F + 99))
        Assert.Equal(M, Sent.Skip(10163).Take(128).ToArray())
        Assert.Equal(New Byte() {dForm(9).FixDataLength(7), dForm(9).Align(7)}, Sent.Skip(10449).Take(2).ToArray())
        Assert.All(Sent.Skip(10451), Sub(B) Assert.Equal(0, B))
    End Sub

    <Fact>
    Public Sub ChangePasswordSetsThePasswordTheTerminalAsksFor()
        Forget("C")
        Assert.True(Ctrl.ChangePassword("", "1234"))
        Assert.Equal("1234      ", Text.Encoding.ASCII.GetString(Received("C")))
        Forget("T")
        Assert.True(Ctrl.TestBuzzer("1234", 3))
        Assert.Equal({CByte(3)}, Received("T"))
        Assert.True(Ctrl.ChangePassword("1234", ""))
    End Sub

    <Fact>
    Public Sub DownloadRTCSendsTheClockAsBcdSecondsFirst()
        Forget("R")
        Assert.True(Ctrl.DownloadRTC("", New DateTime(2026, 12, 15, 9, 47, 5)))
        ' 15 Dec 2026 is a Tuesday, day 2 of the week.
        Assert.Equal(New Byte() {&H5, &H47, &H9, &H2, &H15, &H12, &H26}, Received("R"))
    End Sub

    <Fact>
    Public Sub AutoPowerOffSendsTheMinutes()
        Forget("A")
        Assert.True(Ctrl.AutoPowerOff("", 15))
        Assert.Equal({CByte(15)}, Received("A"))
    End Sub

    <Fact>
    Public Sub LCDBackLightSendsAlwaysOnAs255()
        Forget("L")
        Assert.True(Ctrl.LCDBackLight("", 255))
        Assert.Equal({CByte(255)}, Received("L"))
    End Sub

    <Fact>
    Public Sub BuzzerHzSendsTheTone()
        Forget("B")
        Assert.True(Ctrl.BuzzerHz("", 200))
        Assert.Equal({CByte(200)}, Received("B"))
    End Sub

    <Fact>
    Public Sub TestBuzzerSendsTheToneUnderT()
        Forget("T")
        Assert.True(Ctrl.TestBuzzer("", 100))
        Assert.Equal({CByte(100)}, Received("T"))
    End Sub

    <Fact>
    Public Sub UpdateKernelSendsEachFileReversedAndInverted()
        Forget("I")
        Assert.True(Ctrl.UpdateKernel("", KernelFolder()))
        Dim Sent() As Byte = Received("I")
        Assert.Equal(4 * &H8000 + &H3000 + &H5F00, Sent.Length)
        ' Each block starts with the last byte of its file, inverted: (65535 + j) Mod 251 Xor &HFF.
        Dim Starts() As Integer = {0, &H8000, &H10000, &H18000, &H20000, &H23000}
        For J As Integer = 1 To 6
            Assert.Equal(CByte(((65535 + J) Mod 251) Xor &HFF), Sent(Starts(J - 1)))
            Assert.Equal(CByte(((65534 + J) Mod 251) Xor &HFF), Sent(Starts(J - 1) + 1))
        Next
    End Sub

    <Fact>
    Public Sub KernelVersionReturnsTheTerminalsText()
        Assert.Equal("KERNEL V1.00", Ctrl.KernelVersion(""))
    End Sub

    <Fact>
    Public Sub SettingsSendsTwelveBytesFromHex()
        Forget("S")
        Assert.True(Ctrl.Settings("", "0102030405060708090A0BFF"))
        Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 255}, Received("S"))
    End Sub

    ''' <summary>
    ''' The records as the terminal holds them, also more than 65535 bytes of them, where the first
    ''' byte of the length header counts.
    ''' </summary>
    <Fact>
    Public Sub ReceiveDataReturnsTheRecords()
        Dim X() As Byte = Nothing
        Dim Records As String = Environment.GetEnvironmentVariable("RECORDS")
        Dim Kept() As Byte = IO.File.ReadAllBytes(Records)
        Assert.True(Ctrl.ReceiveData("", X))
        Assert.Equal(Kept, X)
        Dim Many() As Byte = Enumerable.Repeat(Kept, 700).SelectMany(Function(B) B).ToArray()
        Try
            IO.File.WriteAllBytes(Records, Many)
            Assert.True(Ctrl.ReceiveData("", X))
            Assert.Equal(Many, X)
        Finally
            IO.File.WriteAllBytes(Records, Kept)
        End Try
    End Sub

    ''' <summary>
    ''' An Admin's login (or an empty table) opens the user list, and the list filled there goes
    ''' back inverted, 16 bytes a user and no gap where an ID was cleared: the ID padded with zeros,
    ''' then 0 for Admin or 1 for User. A User's login may only change its ID, and four unknown IDs
    ''' or an empty one are refused.
    ''' </summary>
    <Fact>
    Public Sub UserListEditsTheTerminalsUserTable()
        Dim Table() As Byte
        Using New Modal(UserTable())
            Forget("h")
            Assert.Equal("OK", Ctrl.UserList(""))
            Table = Received("h").Select(Function(B) CByte(B Xor &HFF)).ToArray()
        End Using
        Assert.Equal("123", Text.Encoding.ASCII.GetString(Table, 0, 3))
        Assert.Equal(New Byte() {0, 0}, {Table(3), Table(15)})
        Assert.Equal("456", Text.Encoding.ASCII.GetString(Table, 16, 3))
        Assert.Equal(1, Table(31))
        Assert.All(Table.Skip(32), Sub(B) Assert.Equal(0, B))

        Using New Modal(UserTable("456"))
            Forget("h")
            Assert.Equal("OK", Ctrl.UserList(""))
            Table = Received("h").Select(Function(B) CByte(B Xor &HFF)).ToArray()
        End Using
        Assert.Equal("789", Text.Encoding.ASCII.GetString(Table, 16, 3))
        Assert.Equal(1, Table(31))

        Using New Modal(UserTable("999"))
            Assert.Equal("Invalid ID", Ctrl.UserList(""))
        End Using
        Forget("h")
        Using New Modal(UserTable(""))
            Assert.Equal("Invalid ID", Ctrl.UserList(""))
        End Using
        Assert.False(IO.File.Exists(IO.Path.Combine(State, "h.bin")))
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefusedByTheTerminal()
        Forget("B")
        Using Boxes As New Modal()
            Assert.False(Ctrl.BuzzerHz("secret", 1))
            Assert.Equal("Communications failed to establish.", Boxes.Messages.Single().Split(ChrW(13))(0).Trim())
        End Using
        Assert.Equal("Invalid Password", Ctrl.KernelVersion("12345678901"))
        ' The refusal that KernelVersion leaves unread is gone when the port opens again.
        Assert.Equal("Communications Error", Ctrl.KernelVersion("secret"))
        Assert.Equal("KERNEL V1.00", Ctrl.KernelVersion(""))
        Assert.False(Ctrl.DownloadRTC("12345678901", Now))
        Assert.False(IO.File.Exists(IO.Path.Combine(State, "B.bin")))
    End Sub

    <Fact>
    Public Sub NoAnswerOnThePortRaisesCommunicationError()
        Dim Raised As Integer
        Dim Silent As New ControlBCP7000 With {.PortName = SilentPort}
        AddHandler Silent.CommunicationError, Sub() Raised += 1
        Assert.False(Silent.AutoPowerOff("", 5))
        Assert.Equal("Communications Error", Silent.KernelVersion(""))
        Assert.Equal(1, Raised)
    End Sub

    <Fact>
    Public Sub ShortTemplateOrMissingKernelFileSendsNothing()
        Dim File As String = Scratch()
        IO.File.WriteAllText(File, "00,Main,01,")
        Assert.False(Ctrl.DownloadProgram("", File))

        Dim Folder As String = KernelFolder()
        IO.File.Delete(IO.Path.Combine(Folder, "U6.pkb"))
        Assert.False(Ctrl.UpdateKernel("", Folder))
    End Sub
End Class
