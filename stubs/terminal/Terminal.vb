''' <summary>
''' Stand-in for the BCP-7000 terminal, not the device: a console program that plays the
''' terminal's side of the serial protocol that ControlBCP7000 and sfrmDownload speak, on one end
''' of a pseudo-terminal pair (see terminal.sh). Each command is a 10-character password and a
''' letter; a matching password gets ACK (&amp;H06), another gets NAK (&amp;H15). What a command
''' sends is written to the state folder under its letter (M.bin, C.bin, ...) and printed as one
''' line. Arguments: the port to open, the state folder, the version text for V and the data file
''' whose records U sends.
''' </summary>
Module Terminal
    Const ACK As Byte = &H6
    Const NAK As Byte = &H15

    ' One stream a direction: the reading thread and the replies never share a FileStream buffer.
    Dim PortIn As IO.FileStream
    Dim PortOut As IO.FileStream
    Dim Incoming As New Concurrent.BlockingCollection(Of Byte)
    Dim StateDir As String
    Dim Version As String
    Dim DataFile As String
    Dim Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
    Dim Password As String = Space(10)
    ' The user table as the terminal keeps it; it goes over the wire inverted.
    Dim Users(1023) As Byte

    Sub Main(ByVal args() As String)
        PortIn = New IO.FileStream(args(0), IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        PortOut = New IO.FileStream(args(0), IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
        StateDir = args(1)
        Version = args(2)
        DataFile = args(3)
        IO.Directory.CreateDirectory(StateDir)
        Dim Reader As New Threading.Thread(AddressOf ReadPort)
        Reader.IsBackground = True
        Reader.Start()
        Console.WriteLine("terminal stand-in on " & args(0) & ", state in " & StateDir)
        Do
            Serve()
        Loop
    End Sub

    Private Sub ReadPort()
        Dim B As Integer
        Do
            B = PortIn.ReadByte()
            If B < 0 Then Threading.Thread.Sleep(10) Else Incoming.Add(CByte(B))
        Loop
    End Sub

    ''' <summary>
    ''' Takes Count bytes; Nothing when the line stays quiet for Timeout milliseconds.
    ''' </summary>
    Private Function Take(ByVal Count As Integer, Optional ByVal Timeout As Integer = 5000) As Byte()
        Dim Data(Count - 1) As Byte
        For I As Integer = 0 To Count - 1
            If Not Incoming.TryTake(Data(I), Timeout) Then Return Nothing
        Next
        Return Data
    End Function

    Private Sub Send(ByVal Data() As Byte)
        PortOut.Write(Data, 0, Data.Length)
        PortOut.Flush()
    End Sub

    Private Sub Report(ByVal Letter As String, ByVal Data() As Byte)
        Dim Shown As Integer = Math.Min(Data.Length, 24)
        Console.WriteLine(Letter & " " & Data.Length & " bytes: " & BitConverter.ToString(Data, 0, Shown).Replace("-", " ") & IIf(Shown < Data.Length, " ...", ""))
    End Sub

    ''' <summary>
    ''' Receives a payload after the ACK, keeps it under the command's letter and returns it.
    ''' </summary>
    Private Function Receive(ByVal Letter As String, ByVal Count As Integer) As Byte()
        Dim Data() As Byte = Take(Count)
        If Data Is Nothing Then
            Console.WriteLine(Letter & " payload incomplete")
            Return Nothing
        End If
        Keep(Letter, Data)
        Return Data
    End Function

    ''' <summary>
    ''' Writes the state file whole before it appears, so a reader never sees part of it.
    ''' </summary>
    Private Sub Keep(ByVal Letter As String, ByVal Data() As Byte)
        Dim Path As String = IO.Path.Combine(StateDir, Letter & ".bin")
        IO.File.WriteAllBytes(Path & ".part", Data)
        IO.File.Delete(Path)
        IO.File.Move(Path & ".part", Path)
        Report(Letter, Data)
    End Sub

    Private Function WaitAck(ByVal Letter As String) As Boolean
        Dim Answer() As Byte = Take(1)
        If Answer IsNot Nothing AndAlso Answer(0) = ACK Then Return True
        Console.WriteLine(Letter & " no ACK from the program")
        Return False
    End Function

    Private Sub Serve()
        Dim Head() As Byte = Take(1, Threading.Timeout.Infinite)
        Dim Rest() As Byte = Take(10, 2000)
        If Rest Is Nothing Then Return
        Dim Command As String = Latin1.GetString(Head.Concat(Rest).ToArray())
        Dim Letter As String = Command.Substring(10, 1)
        If Command.Substring(0, 10) <> Password Then
            Send({NAK})
            Console.WriteLine(Letter & " wrong password")
            Return
        End If
        Dim Data() As Byte
        Select Case Letter
            Case "M"
                Send({ACK}) : Receive(Letter, 12339)
            Case "C"
                Send({ACK}) : Data = Receive(Letter, 10)
                If Data IsNot Nothing Then Password = Latin1.GetString(Data)
            Case "R"
                Send({ACK}) : Receive(Letter, 7)
            Case "A", "L", "B", "T"
                Send({ACK}) : Receive(Letter, 1)
            Case "S"
                Send({ACK}) : Receive(Letter, 12)
            Case "I"
                Send({ACK})
                Dim Kernel As New List(Of Byte)
                For Each Size As Integer In {&H8000, &H8000, &H8000, &H8000, &H3000, &H5F00}
                    Data = Take(Size)
                    If Data Is Nothing Then Console.WriteLine("I block " & (Kernel.Count \ &H8000 + 1) & " incomplete") : Return
                    Kernel.AddRange(Data)
                    Send({ACK})
                Next
                Keep(Letter, Kernel.ToArray())
            Case "h"
                Send({ACK}) : Data = Receive(Letter, 1024)
                If Data IsNot Nothing Then Users = Data.Select(Function(B) CByte(B Xor &HFF)).ToArray()
            Case "H"
                Send({ACK})
                Send(Users.Select(Function(B) CByte(B Xor &HFF)).ToArray())
                Console.WriteLine("H sent the user table")
            Case "V"
                Send(Text.Encoding.ASCII.GetBytes(Version))
                If WaitAck(Letter) Then Console.WriteLine("V sent " & Version)
            Case "U"
                SendRecords()
            Case Else
                Send({NAK})
                Console.WriteLine(Letter & " unknown command")
        End Select
    End Sub

    ''' <summary>
    ''' ACK, a six-character length header, the records and the program's ACKs between. The header
    ''' holds three bytes, each as two characters "0" + digit, weighted &amp;H10000, &amp;H100 and 1;
    ''' its value is one more than the number of record bytes.
    ''' </summary>
    Private Sub SendRecords()
        Dim Records() As Byte = IO.File.ReadAllBytes(DataFile)
        Dim Size As Integer = Records.Length + 1
        Dim Header As String = ""
        For Each Part As Integer In {Size \ &H10000, (Size \ &H100) Mod &H100, Size Mod &H100}
            Header &= Chr(48 + Part \ 16) & Chr(48 + Part Mod 16)
        Next
        Send({ACK})
        Send(Text.Encoding.ASCII.GetBytes(Header))
        If Not WaitAck("U") Then Return
        Send(Records)
        If WaitAck("U") Then Console.WriteLine("U sent " & Records.Length & " bytes, header " & Header)
    End Sub
End Module
