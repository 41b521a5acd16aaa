' Configures and talks to a serial-connected terminal. Each public operation sets up the one
' shared SerialPort1 from the stored port name and baud rate (8 data bits, no parity, one stop
' bit) and opens it. It sends the password padded with spaces to ten characters plus a one-letter
' command, then waits for the &H6 ACK before it sends or receives the payload. DownloadProgram
' first has LoadVal parse a text file of hex fields into the menu and form arrays and the table M,
' then streams them in the same order while a progress form advances. Every operation closes the
' port before returning, and any call first closes a port left open by an earlier one. Failures
' come back as False or an error string, with a message box in most cases and the
' CommunicationError event when an exception is caught.
Imports System.Text

Public Class ControlBCP7000
Dim S As StringBuilder
    Private mPortName As String
    Private mPassword As String
    Private mConfigFileName As String
    ''' <summary>
    ''' Sent back to the terminal by KernelVersion and ReceiveData to confirm what they have read.
    ''' </summary>
    Const ACK As Char = Chr(&H6)
    Private mUploadRecords As StringBuilder
    ''' <summary>
    ''' One port object is reused by every operation and reconfigured on each call, so operations on
    ''' the same instance must run one after another.
    ''' </summary>
    Private SerialPort1 As New System.IO.Ports.SerialPort
    Private mOpen As Boolean = False

    ''' <summary>
    ''' Sized 0 to 10, but LoadVal and DownloadProgram use only indexes 0 to 9. LoadVal fills these
    ''' with new objects on each call.
    ''' </summary>
    Dim dMenu(10) As MenuArchive
    Dim bMenu(10) As MenuArchive
    Dim dForm(10) As FormArchive
    Dim bForm(10) As FormArchive

    ''' <summary>
    ''' These defaults are replaced by LoadVal before DownloadProgram sends them.
    ''' </summary>
    Dim StartFrom As Byte = &H81
    Dim Delimiter1 As Byte = &H2C
    Dim Delimiter2 As Byte = &H0

    Dim bStartFrom As Byte = &H81
    Dim bDelimiter1 As Byte = &H2C
    Dim bDelimiter2 As Byte = &H0

    ''' <summary>
    ''' A 128-byte block that DownloadProgram sends verbatim. LoadVal overwrites entries 0 to 127
    ''' from the file, so the literal values only stand until a file is loaded.
    ''' </summary>
    Dim M() As Byte = {&H11, &H0, &HFF, &H3E, &H0, &H8, &H2, &H92, &H4, &H0, &H1, &H0, _
&HF7, &H3, &H66, &H0, &H4, &H30, &H0, &H2, &H18, &H0, _
&H2, &H28, &H0, &H2, &H28, &H0, &H0, &H40, &H0, &H0, _
&H0, &HF, &H11, &H44, &H0, &H0, &H5, &H1, &H80, &H0, _
&H1, &H0, &HFF, &H0, &H3F, &H0, &H0, &H0, &H1, &H5, _
&H10, &H25, &H3B, &H2B, &H0, &H21, &HAA, &H0, &H0, &H0, _
&H0, &H3F, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
&H2, &H0, &H33, &H0, &H63, &H10}

Dim mData As String = ""
Dim mProcessorName As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0", "ProcessorNameString", Nothing)

''' <summary>
''' Used by every Open unless the BaudRate property is set first.
''' </summary>
Private mBaudRate As Integer = 19200

''' <summary>
''' Raised from the Catch blocks when a port call throws, for example the TimeoutException from
''' ReadByte once ReadTimeout expires. ReceiveData also raises it for a missing ACK and for a
''' stalled transfer.
''' </summary>
Public Event CommunicationError()

''' <summary>
''' Must be set before any operation, because each one assigns it to the port just before Open.
''' </summary>
Public Property PortName() As String
    Get
        Return mPortName
    End Get
    Set(ByVal Value As String)
        mPortName = Value
    End Set
End Property

Public Property BaudRate() As Integer
    Get
        Return mBaudRate
    End Get
    Set(ByVal Value As Integer)
        mBaudRate = Value
    End Set
End Property

''' <summary>
''' Reads the file as one string and consumes it from the front. A numeric field is two hex digits
''' plus one separator character (3 characters dropped), and a text field runs up to the next comma,
''' which is dropped with it. For example "1F,Main,03,..." gives Esc = &amp;H1F, Caption = "Main",
''' Data = 3. The fields come in exactly the order DownloadProgram sends them. ReadAllText runs
''' before On Error is set, so a missing file throws to the caller instead of returning False.
''' </summary>
Private Function LoadVal(ByVal mFileName As String) As Boolean
    Dim Txt As String = My.Computer.FileSystem.ReadAllText(mFileName)
    Dim I As Integer
    Dim J As Integer

' Any runtime error after this point returns False. A text field with no comma left makes InStr
' return 0, and Left(Txt, -1) then throws and lands here.
On Error GoTo ExitLoadVal

    ' Fresh objects are created on every load. A load that fails part way leaves these arrays
    ' partly filled from the bad file.
    For I = 0 To 9
        dMenu(I) = New MenuArchive
        dForm(I) = New FormArchive
    Next

    For I = 0 To 9
        ' Val("&H1F") is 31. Right(Txt, Len - 3) then drops the two digits and their separator.
        dMenu(I).Esc = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        ' Removing Len(Caption) + 1 characters drops the text and its comma, so a caption must not
        ' contain a comma.
        dMenu(I).Caption = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dMenu(I).Caption) - 1)
        dMenu(I).Data = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        For J = 0 To 9
            dMenu(I).Item(J) = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dMenu(I).Item(J)) - 1)
            dMenu(I).NextItem(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        Next
    Next

    StartFrom = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
    Delimiter1 = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
    ' This field drops four characters, not three: its two digits and two following characters.
    Delimiter2 = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 4)

    For I = 0 To 9
        dForm(I).DateStamp = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        dForm(I).Esc = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        ' A three-character field is skipped without being stored. DownloadProgram sends a zero
        ' byte in its place.
        Txt = Right(Txt, Len(Txt) - 3)
        dForm(I).NextItem = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        dForm(I).Record = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        dForm(I).TimeStamp = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)

        For J = 0 To 7
            dForm(I).DataType(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).InputSource(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            ' Another skipped three-character field. DownloadProgram sends a zero byte in its
            ' place as well.
            Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).MaxLength(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).MinLength(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).Prompt(J) = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dForm(I).Prompt(J)) - 1)
            dForm(I).InitValue(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).InitialValue(J) = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dForm(I).InitialValue(J)) - 1)
            dForm(I).AddPrefix(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).Prefix(J) = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dForm(I).Prefix(J)) - 1)
            dForm(I).AddSuffix(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).Suffix(J) = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(dForm(I).Suffix(J)) - 1)
            dForm(I).ReadPartialBarcode(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).BarcodeStartPosition(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).BarcodeMaxLength(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).AutoENTER(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)

        Next
    Next

    ' Overwrites the whole 128-byte table M with the next 128 two-digit fields.
    For I = 0 To 127
        M(I) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
    Next

    ' The FixDataLength/Align section is optional. If fewer than two characters remain, all 80
    ' pairs are set to 0 and the load still succeeds.
    If Len(Txt) < 2 Then
        For I = 0 To 9
            For J = 0 To 7
                dForm(I).FixDataLength(J) = 0
                dForm(I).Align(J) = 0
            Next
        Next
        Return True
    End If

    ' Drops the single separator that comes before the optional section.
    Txt = Right(Txt, Len(Txt) - 1)

    For I = 0 To 9
        For J = 0 To 7
            ' 10 forms × 8 fields × 2 values = 160 numbers, each two hex digits plus a separator.
            dForm(I).FixDataLength(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
            dForm(I).Align(J) = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - 3)
        Next
    Next

    Txt = Right(Txt, Len(Txt) - 1)

    Return True

ExitLoadVal:

    Return False


End Function

''' <summary>
''' Busy-waits on the millisecond tick counter and blocks the calling thread, including the UI, for
''' slightly more than mS milliseconds. The loop ends only once the difference exceeds mS.
''' </summary>
Private Sub Delay(ByVal mS As Integer)
    Dim TickCount As Object = My.Computer.Clock.TickCount

    Do
    Loop While My.Computer.Clock.TickCount - TickCount <= mS

    Exit Sub
End Sub

''' <summary>
''' Uploads the parsed menus and forms with the 'M' command. Each menu is 210 bytes (1 + 18 + 1 + 10
''' × 19), and each form is 806 bytes (6 + 8 × 100). Each form field is 100 bytes: 18 for the
''' prompt, 50 for the initial value, 10 each for prefix and suffix, and 12 single bytes. No reply
''' is read after the data, so True means only that every write completed.
''' </summary>
Public Function DownloadProgram(ByVal mPass As String, ByVal mFile As String) As Boolean
    Dim J As Integer
    Dim I As Integer
    Dim Count As Integer
    Dim mData(0) As Byte
    Dim S() As Byte
    Dim pBar As New sfrmProgressBar

    ' The password is padded to exactly ten characters, so anything longer is refused. For example
    ' "abc" goes out as "abc" plus seven spaces plus "M".
    If Len(mPass) > 10 Then Return False
    ' Parsing comes before the port is touched, so a bad file fails without contacting the
    ' terminal.
    If LoadVal(mFile) = False Then Return False

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "M")
        ' If nothing arrives within 3 s, ReadByte throws and the Catch handles it. The Else branch
        ' is reached only when some byte other than ACK arrives.
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then

            pBar.Show()
            pBar.Text = ">>> Downloading data . . . . . ."
            ' 1576 is the number of progress steps, one per Write group. 10 menus × 23 steps + 3
            ' delimiters + 10 forms × 134 steps = 1573. Add one step each for M, the
            ' FixDataLength/Align block and the zero padding, giving 1576.
            pBar.ProgressBar1.Maximum = 1576
            pBar.ProgressBar1.Value = 0
            pBar.ProgressBar1.Refresh()

            Count = 0

            For I = 0 To 9
                mData(0) = dMenu(I).Esc : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                ' Text fields have a fixed width of 18 bytes. Longer text is cut at 18 characters,
                ' and shorter text is padded with zero bytes.
                ReDim S(17)
                For J = 1 To 18
                    If J <= Len(dMenu(I).Caption) Then
                        ' Each character goes through ConvertCode so characters outside ASCII
                        ' become a single code-page byte.
                        S(J - 1) = ConvertCode(AscW(Mid(dMenu(I).Caption, J, 1)))
                    Else
                        S(J - 1) = 0
                    End If
                Next
                SerialPort1.Write(S, 0, 18) : Count += 1 : pBar.ProgressBar1.Value = Count
                mData(0) = dMenu(I).Data : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                For J = 0 To 9
                    For K = 1 To 18
                        If K <= Len(dMenu(I).Item(J)) Then
                            S(K - 1) = ConvertCode(AscW(Mid(dMenu(I).Item(J), K, 1)))
                        Else
                            S(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(S, 0, 18) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dMenu(I).NextItem(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                Next
            Next

            mData(0) = StartFrom : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
            mData(0) = Delimiter1 : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
            mData(0) = Delimiter2 : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count

            For I = 0 To 9
                mData(0) = dForm(I).DateStamp : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                mData(0) = dForm(I).Esc : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                ' The zero byte fills the slot that LoadVal skips for each form.
                mData(0) = 0
                SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                mData(0) = dForm(I).NextItem : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                mData(0) = dForm(I).Record : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                mData(0) = dForm(I).TimeStamp : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count

                For J = 0 To 7
                    mData(0) = dForm(I).DataType(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).InputSource(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = 0
                    SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).MaxLength(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).MinLength(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    ReDim S(17)
                    For K = 1 To 18
                        If K <= Len(dForm(I).Prompt(J).ToString) Then
                            S(K - 1) = ConvertCode(AscW(Mid(dForm(I).Prompt(J).ToString, K, 1)))
                        Else
                            S(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(S, 0, 18) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).InitValue(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    ' The initial value is the only 50-byte text field.
                    ReDim S(49)
                    For K = 1 To 50
                        If K <= Len(dForm(I).InitialValue(J).ToString) Then
                            S(K - 1) = ConvertCode(AscW(Mid(dForm(I).InitialValue(J).ToString, K, 1)))
                        Else
                            S(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(S, 0, 50) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).AddPrefix(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    ReDim S(9)
                    For K = 1 To 10
                        If K <= Len(dForm(I).Prefix(J).ToString) Then
                            S(K - 1) = ConvertCode(AscW(Mid(dForm(I).Prefix(J).ToString, K, 1)))
                        Else
                            S(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(S, 0, 10) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).AddSuffix(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    ' S still has the 10 bytes from the ReDim above, and this loop overwrites all
                    ' of them for the suffix.
                    For K = 1 To 10
                        If K <= Len(dForm(I).Suffix(J).ToString) Then
                            S(K - 1) = ConvertCode(AscW(Mid(dForm(I).Suffix(J).ToString, K, 1)))
                        Else
                            S(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(S, 0, 10) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).ReadPartialBarcode(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).BarcodeStartPosition(J) : Count += 1 : SerialPort1.Write(mData, 0, 1) : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).BarcodeMaxLength(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                    mData(0) = dForm(I).AutoENTER(J) : SerialPort1.Write(mData, 0, 1) : Count += 1 : pBar.ProgressBar1.Value = Count
                Next
            Next

            ' M goes out as one 128-byte block and counts as a single progress step.
            SerialPort1.Write(M, 0, 128) : Count += 1 : pBar.ProgressBar1.Value = Count

            ' 160 bytes, two per field. The whole block is one progress step at the end.
            For I = 0 To 9
                For J = 0 To 7
                    mData(0) = dForm(I).FixDataLength(J) : SerialPort1.Write(mData, 0, 1)
                    mData(0) = dForm(I).Align(J) : SerialPort1.Write(mData, 0, 1)
                Next
            Next

            Count += 1 : pBar.ProgressBar1.Value = Count

            ' 1888 zero bytes follow the data, again as a single progress step.
            For I = 0 To 1887
                mData(0) = 0 : SerialPort1.Write(mData, 0, 1)
            Next
            Count += 1 : pBar.ProgressBar1.Value = Count

            pBar.Close()
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True

        Else

            MsgBox("Communications failed to establish.   " & vbCrLf & _
              "Check physical connections and  " & vbCrLf & _
              "make sure BCP-7000 is powered up.")

            pBar.Close()

            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception

        pBar.Close()

        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Sends 'C', waits for ACK, pauses 300 ms, then sends the new password padded with spaces to ten
''' characters. No reply is read to confirm the change.
''' </summary>
Public Function ChangePassword(ByVal mPass As String, ByVal mNewPass As String) As Boolean

    If Len(mPass) > 10 Or Len(mNewPass) > 10 Then Return False

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "C")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            SerialPort1.Write(mNewPass & Space(10 - Len(mNewPass)))
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Packs the time into seven BCD bytes: D(0) seconds, D(1) minutes, D(2) hours, D(3) day of week,
''' D(4) day, D(5) month, D(6) year minus 2000. Each value splits into tens and units. For example
''' 45 gives 4 × &amp;H10 + 5 = &amp;H45, and 2024 gives 24, so &amp;H24.
''' </summary>
Public Function DownloadRTC(ByVal mPass As String, ByVal mT As DateTime) As Boolean
    Dim D(6) As Byte
    Dim Ti As Integer

    If Len(mPass) > 10 Then Return False

    Ti = mT.Year - 2000
    D(6) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    Ti = mT.Month
    D(5) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    Ti = mT.Day
    D(4) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    ' DayOfWeek converts to 0 for Sunday through 6 for Saturday, so this byte is 0 to 6.
    Ti = mT.DayOfWeek
    D(3) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    Ti = mT.Hour
    D(2) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    Ti = mT.Minute
    D(1) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    Ti = mT.Second
    D(0) = Int(Ti / 10) * &H10 + (Ti Mod 10)

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "R")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            ' The seven bytes go out seconds first, in array order.
            SerialPort1.Write(D, 0, 7)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Minutes above 60 are refused. The value goes out as a one-character string after ACK and a 300
''' ms pause.
''' </summary>
Public Function AutoPowerOff(ByVal mPass As String, ByVal PowerOffMinutes As Integer) As Boolean

    If PowerOffMinutes > 60 Then Return False
    If Len(mPass) > 10 Then Return False

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "A")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            ' The port's text encoding turns Chr(0) to Chr(60) into one byte each.
            SerialPort1.Write(Chr(PowerOffMinutes))
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Accepts 0 to 60 and also 255; 61 to 254 return False. The byte is assigned before the range
''' check and outside the Try, so a value below 0 or above 255 throws OverflowException to the
''' caller.
''' </summary>
Public Function LCDBackLight(ByVal mPass As String, ByVal BackLightTime As Integer) As Boolean
    Dim BackLight(1) As Byte

    If Len(mPass) > 10 Then Return False
    BackLight(0) = BackLightTime
    If BackLightTime > 60 And BackLightTime < 255 Then Return False

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "L")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            SerialPort1.Write(BackLight, 0, 1)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Sends 'B' followed by one byte. Hz is converted to a byte outside the Try, so a value outside 0
''' to 255 throws OverflowException to the caller.
''' </summary>
Public Function BuzzerHz(ByVal mPass As String, ByVal Hz As Integer) As Boolean
    Dim Buzzer(1) As Byte

    If Len(mPass) > 10 Then Return False
    Buzzer(0) = Hz

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "B")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            SerialPort1.Write(Buzzer, 0, 1)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Same exchange as BuzzerHz but with the 'T' command, and with the same 0 to 255 limit on Hz.
''' </summary>
Public Function TestBuzzer(ByVal mPass As String, ByVal Hz As Integer) As Boolean
    Dim Buzzer(1) As Byte

    If Len(mPass) > 10 Then Return False
    Buzzer(0) = Hz

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "T")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            SerialPort1.Write(Buzzer, 0, 1)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Sends six kernel files, U1.pkb to U6.pkb, after the 'I' command. Every file must exist and be
''' exactly &amp;H10000 bytes before the port is opened. Each file is transformed, then its first
''' 32768 bytes are sent (&amp;H3000 for U5, &amp;H5F00 for U6). The terminal must ACK each file
''' within 10 s, or the whole operation stops with False.
''' </summary>
Public Function UpdateKernel(ByVal mPass As String, ByVal mPath As String) As Boolean
    Dim i As Long
    Dim j As Long
    Dim B() As Byte
    Dim K As Long
    Dim pBar As New sfrmProgressBar

    If Len(mPass) > 10 Then Return False
    ' Adds a trailing backslash so the file names can be appended directly.
    mPath = mPath + IIf(Right(mPath, 1) = "\", "", "\")

    If My.Computer.FileSystem.FileExists(mPath & "U1.pkb") = False Then Return False
    If My.Computer.FileSystem.FileExists(mPath & "U2.pkb") = False Then Return False
    If My.Computer.FileSystem.FileExists(mPath & "U3.pkb") = False Then Return False
    If My.Computer.FileSystem.FileExists(mPath & "U4.pkb") = False Then Return False
    If My.Computer.FileSystem.FileExists(mPath & "U5.pkb") = False Then Return False
    If My.Computer.FileSystem.FileExists(mPath & "U6.pkb") = False Then Return False

    If My.Computer.FileSystem.GetFileInfo(mPath & "U1.pkb").Length <> &H10000 Then Return False
    If My.Computer.FileSystem.GetFileInfo(mPath & "U2.pkb").Length <> &H10000 Then Return False
    If My.Computer.FileSystem.GetFileInfo(mPath & "U3.pkb").Length <> &H10000 Then Return False
    If My.Computer.FileSystem.GetFileInfo(mPath & "U4.pkb").Length <> &H10000 Then Return False
    If My.Computer.FileSystem.GetFileInfo(mPath & "U5.pkb").Length <> &H10000 Then Return False
    If My.Computer.FileSystem.GetFileInfo(mPath & "U6.pkb").Length <> &H10000 Then Return False

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "I")
        SerialPort1.ReadTimeout = 10000

        If SerialPort1.ReadByte = &H6 Then
            Delay(100)
            pBar.Show()
            For j = 1 To 6

                B = My.Computer.FileSystem.ReadAllBytes(mPath & "U" & j.ToString & ".pkb")

                ' IIf picks &H3000 for file 5, &H5F00 for file 6 and &H8000 for the others. The
                ' same value limits how many bytes are written below.
                pBar.ProgressBar1.Maximum = IIf(j = 5, &H3000, IIf(j = 6, &H5F00, &H8000))
                pBar.Text = "Downloading Kernel U" & j.ToString
                pBar.ProgressBar1.Value = 0

                K = B.GetUpperBound(0)
                ' Reverses the array and inverts every byte in one pass. With K = 65535 the loop
                ' runs i = 0 to 32767 and swaps each pair once. For example B(0) = &H12 and
                ' B(65535) = &H34 become B(0) = &HCB and B(65535) = &HED. The bytes sent therefore
                ' come from the end of the file.
                For i = 0 To Int(K / 2)
                    Dim p As Byte
                    p = B(i) Xor &HFF
                    B(i) = B(K - i) Xor &HFF
                    B(K - i) = p
                Next

                For i = 0 To pBar.ProgressBar1.Maximum - 1
                    ' Bytes are written one at a time so the progress bar can follow each one.
                    SerialPort1.Write(B, i, 1)
                    pBar.ProgressBar1.Value = i
                Next

                SerialPort1.ReadTimeout = 10000

                If SerialPort1.ReadByte <> &H6 Then
                    pBar.Close()
                    If SerialPort1.IsOpen Then SerialPort1.Close()
                    Return False
                Else
                    Delay(100)
                End If

            Next

            If SerialPort1.IsOpen Then SerialPort1.Close()

            pBar.Close()
            Return True
        Else

            MsgBox("Communications failed to establish.   " & vbCrLf & _
              "Check physical connections and  " & vbCrLf & _
              "make sure BCP-7000 is powered up.")

            If SerialPort1.IsOpen Then SerialPort1.Close()

            pBar.Close()
            Return False

        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()

        pBar.Close()
        Return False

    End Try

End Function

''' <summary>
''' Sends 'V' and expects no ACK. It polls until at least 9 bytes are buffered, then takes
''' everything available as the version text. If that takes more than 3 s it returns "Communications
''' Error". The reply is acknowledged with ACK afterwards.
''' </summary>
Public Function KernelVersion(ByVal mPass As String) As String
    Dim Ver As String
    Dim T

    Dim pBar As New sfrmProgressBar

    If Len(mPass) > 10 Then Return "Invalid Password"

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "V")

        T = My.Computer.Clock.TickCount
        Do While SerialPort1.BytesToRead < 9
            If My.Computer.Clock.TickCount - T > 3000 Then
                If SerialPort1.IsOpen Then SerialPort1.Close()
                pBar.Close()
                Return "Communications Error"
            End If
        Loop

        ' ReadExisting returns all buffered characters, which can be more than 9 if more have
        ' arrived.
        Ver = SerialPort1.ReadExisting
        SerialPort1.Write(ACK)
        If SerialPort1.IsOpen Then SerialPort1.Close()

        Return Ver

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        pBar.Close()
        RaiseEvent CommunicationError()
        Return "Communications Error"

    End Try

End Function

''' <summary>
''' mSvalue must hold at least 24 hex characters, which become 12 bytes. The parse runs before the
''' Try, so a shorter string throws ArgumentOutOfRangeException to the caller.
''' </summary>
Public Function Settings(ByVal mPass As String, ByVal mSvalue As String) As Boolean
    Dim mS(11) As Byte
    Dim i As Integer

    Dim r As New Random
    r.NextBytes(mS)

    If Len(mPass) > 10 Then Return False
    ' i takes the odd values 1 to 23, so (i - 1) / 2 runs 0 to 11 and overwrites every random
    ' byte. For example the pair "0A" at i = 1 sets mS(0) = &H0A.
    For i = 1 To 23 Step 2
        mS((i - 1) / 2) = Val("&H" & mSvalue.Substring(i - 1, 2))
    Next

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "S")
        SerialPort1.ReadTimeout = 3000

        If SerialPort1.ReadByte = &H6 Then
            Delay(300)
            SerialPort1.Write(mS, 0, 12)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return True
        Else
            MsgBox("Communications failed to establish.   " & vbCrLf & _
             "Check physical connections and  " & vbCrLf & _
             "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return False
        End If

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return False

    End Try

End Function

''' <summary>
''' Sends 'U' and waits up to 3 s for a first byte, which must be ACK. The six-character header must
''' then arrive within another 3 s. After the header is acknowledged, the records are read into X
''' and a final ACK closes the exchange.
''' </summary>
Public Function ReceiveData(ByVal mPass As String, ByRef X() As Byte) As Boolean
    Dim I As Integer
    Dim J As Integer
    Dim Length As Integer
    Dim Header As String
    Dim T

    Dim pBar As New sfrmProgressBar

    If Len(mPass) > 10 Then
        MsgBox("Invalid Password")
        Return False
    End If

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "U")

        pBar.Text = "<<< Receiving data . . . . . ."
        pBar.Show()

        T = My.Computer.Clock.TickCount

        Do While SerialPort1.BytesToRead <= 0

            If My.Computer.Clock.TickCount - T > 3000 Then

                If SerialPort1.IsOpen Then SerialPort1.Close()
                pBar.Close()
                MsgBox("Communications Error")
                Return False

            End If
        Loop

        If SerialPort1.ReadByte = &H6 Then

            T = My.Computer.Clock.TickCount
            ' Waits until at least six characters are buffered.
            Do While SerialPort1.BytesToRead <= 5

                If My.Computer.Clock.TickCount - T > 3000 Then

                    If SerialPort1.IsOpen Then SerialPort1.Close()
                    pBar.Close()
                    MsgBox("Communications Error")
                    Return False

                End If
            Loop

            Header = SerialPort1.ReadExisting
            ' Extra characters read together with the header make its length differ from 6, and
            ' that is treated as an error.
            If Len(Header) <> 6 Then
                If SerialPort1.IsOpen Then SerialPort1.Close()
                pBar.Close()
                MsgBox("Communications Error")
                Return False
            End If
            ' Each pair of characters forms one byte as digit * &H10 + digit, each digit taken as
            ' its code minus "0". The three bytes are weighted &H10000, &H100 and 1. Example:
            ' "001234" gives 0 + &H12 * &H100 + &H34 = 4660.
            Length = ((Asc(Header.Substring(0, 1)) - Asc("0")) * &H10 + (Asc(Header.Substring(1, 1)) - Asc("0"))) * &H10000
            Length += ((Asc(Header.Substring(2, 1)) - Asc("0")) * &H10 + (Asc(Header.Substring(3, 1)) - Asc("0"))) * &H100
            Length += ((Asc(Header.Substring(4, 1)) - Asc("0")) * &H10 + (Asc(Header.Substring(5, 1)) - Asc("0")))

            SerialPort1.Write(ACK)

            ' The record array is one shorter than the header value: 4660 gives Length = 4659 and
            ' X(0 To 4658).
            Length = Length - 1

            ' Gives X exactly Length elements. A header of "000001" gives Length 0 and an empty X,
            ' so the receive loop never runs.
            ReDim X(Length - 1)

            pBar.ProgressBar1.Maximum = Length

            I = 0
            T = My.Computer.Clock.TickCount
            ' Reads whatever has arrived in chunks. Each chunk restarts the 5 s timer, so only a
            ' gap of more than 5 s with no new bytes aborts the transfer.
            Do While I < Length
                If SerialPort1.BytesToRead > 0 Then
                    J = SerialPort1.BytesToRead
                    SerialPort1.Read(X, I, J)
                    I += J
                    T = My.Computer.Clock.TickCount
                End If
                pBar.ProgressBar1.Value = I
                If My.Computer.Clock.TickCount - T > 5000 Then
                    If SerialPort1.IsOpen Then SerialPort1.Close()
                    RaiseEvent CommunicationError()
                    MsgBox("Communications failed to establish.   " & vbCrLf & _
                    "Check physical connections and  " & vbCrLf & _
                    "make sure BCP-7000 is powered up.")
                    pBar.Close()
                    Return False
                End If
            Loop

            SerialPort1.Write(ACK)
            If SerialPort1.IsOpen Then SerialPort1.Close()
            pBar.ProgressBar1.Value = pBar.ProgressBar1.Maximum
            pBar.Close()

            Return True
        End If

        ' Reached when the first byte back is not ACK.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        RaiseEvent CommunicationError()
        MsgBox("Communications failed to establish.   " & vbCrLf & _
        "Check physical connections and  " & vbCrLf & _
        "make sure BCP-7000 is powered up.")
        pBar.Close()
        Return False

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()
        pBar.Close()
        RaiseEvent CommunicationError()
        Return False
    End Try

End Function

''' <summary>
''' Codes up to 128 pass through unchanged. Higher codes are split into little-endian UTF-16 bytes
''' and converted to Windows-1250 when the culture's English name begins "Cz", or to Windows-1252
''' when it begins "Ge". Any other culture gives &amp;H3F ("?"). For example "é" (&amp;HE9) gives T
''' = {&amp;HE9, 0}, and Windows-1252 returns &amp;HE9. A character missing from the code page
''' becomes "?" through the encoder's default fallback.
''' </summary>
Private Function ConvertCode(ByVal mT As Integer) As Byte
    Dim T(1) As Byte

    If mT > 128 Then
        Dim X() As Byte
        T(1) = Int(mT / &H100)
        T(0) = mT And &HFF
        Select Case My.Application.Culture.EnglishName.Substring(0, 2)
            Case "Cz"
                X = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, System.Text.Encoding.GetEncoding("Windows-1250"), T)
            Case "Ge"
                X = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, System.Text.Encoding.GetEncoding("Windows-1252"), T)
            Case Else
                ConvertCode = &H3F
                Exit Function
        End Select

        ConvertCode = X(0)

    Else

        ConvertCode = mT

    End If

End Function

''' <summary>
''' Holds 64 user records of 16 bytes each: 15 ID bytes and a level byte at offset 15. Only indexes
''' 0 to 1023 are read and written.
''' </summary>
Dim UD(1024) As Byte
''' <summary>
''' Us and L are Shared, so every instance of the class uses the same 64 slots.
''' </summary>
Public Shared Us(64) As String
Public Shared L(64) As Byte

''' <summary>
''' Reads the 1024-byte user table with 'H' and runs a login against it. It then shows the user
''' dialog or asks for a changed ID, rebuilds the table and writes it back with 'h'. Both commands
''' run in the same open session, and each needs its own ACK within 3 s. The return value is "OK",
''' "Cancel", "Invalid ID", "Invalid Password" or "Communications Error".
''' </summary>
Public Function UserList(ByVal mPass As String) As String
    Dim I As Integer
    Dim J As Integer
    Dim X As String
    Dim Ti

    Dim U As New sfrmUserList

    If Len(mPass) > 10 Then Return "Invalid Password"

    If SerialPort1.IsOpen Then SerialPort1.Close()

    Try

        With SerialPort1
            .PortName = mPortName
            .BaudRate = mBaudRate
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "H")

        Ti = My.Computer.Clock.TickCount

        Do While SerialPort1.BytesToRead <= 0

            If My.Computer.Clock.TickCount - Ti > 3000 Then

                If SerialPort1.IsOpen Then SerialPort1.Close()
                Return "Communications Error"

            End If
        Loop

        If SerialPort1.ReadByte <> &H6 Then

            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return "Communications Error"

        End If

        ' Bytes are read one at a time, each with its own 3 s wait, and stored inverted (XOR
        ' &HFF).
        For I = 0 To 1023
            Ti = My.Computer.Clock.TickCount

            Do While SerialPort1.BytesToRead <= 0

                If My.Computer.Clock.TickCount - Ti > 3000 Then

                    If SerialPort1.IsOpen Then SerialPort1.Close()
                    Return "Communications Error"

                End If
            Loop

            UD(I) = SerialPort1.ReadByte Xor &HFF
        Next


        ' If the first slot's first byte is 0, the login and the reload of Us and L are skipped.
        ' Control goes straight to the dialog, and Us and L keep whatever earlier calls left in
        ' them.
        If UD(0) <> 0 Then

            For I = 0 To 63
                X = ""
                For J = 0 To 14
                    ' Zero bytes are dropped wherever they fall in the ID. Us(I) ends as the text
                    ' from all 15 bytes.
                    If UD(I * 16 + J) <> 0 Then X += Chr(UD(I * 16 + J))
                    Us(I) = X
                Next
                ' After the inner loop J is 15, so this reads the level byte at offset 15 of the
                ' record.
                L(I) = UD(I * 16 + J)
            Next

            J = 0
            ' Up to four attempts, and an empty answer ends them before it can match an empty
            ' slot. The first matching index wins. L = 0 opens the user dialog; any other L asks
            ' for a new ID and skips the dialog.
            Do
                J += 1
                X = InputBox("Your User ID : ", "Login")
                If X = "" Then Exit Do
                For I = 0 To 63
                    If X = Us(I) And L(I) = 0 Then
                        GoTo UserScreen
                    ElseIf X = Us(I) Then
                        GoTo NewUserID
                    End If
                Next
            Loop Until J > 3 Or X = ""

            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return "Invalid ID"

NewUserID:
            X = InputBox("Enter your new User ID : ", "Change User ID", Us(I))

            If X = "" Then GoTo SkipUser

            Us(I) = X
            GoTo SkipUser
        End If
UserScreen:

        ' Cancel ends the call without writing anything back to the terminal.
        U.ShowDialog()
        If U.DialogResult = Windows.Forms.DialogResult.Cancel Then
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return "Cancel"
        End If
SkipUser:

        ' Rebuilds the table from Us and L. IDs are cut at 15 characters and padded with zeros. An
        ' empty ID clears the whole record, including its level.
        For I = 0 To 63

            If Us(I) <> "" Then
                For J = 0 To 14
                    If J >= Us(I).Length Then
                        UD(I * 16 + J) = 0
                    Else
                        UD(I * 16 + J) = Asc(Us(I).Substring(J, 1))
                    End If
                Next
                ' J is 15 here, the level byte of record I.
                UD(I * 16 + J) = L(I)
            Else
                For J = 0 To 14
                    UD(I * 16 + J) = 0
                Next
                UD(I * 16 + J) = 0
            End If
        Next

        ' Inverts every byte again so the table goes back in the form it was read.
        For I = 0 To 1023
            UD(I) = UD(I) Xor &HFF
        Next

        SerialPort1.Write(mPass & Space(10 - Len(mPass)) & "h")

        Ti = My.Computer.Clock.TickCount

        Do While SerialPort1.BytesToRead <= 0

            If My.Computer.Clock.TickCount - Ti > 3000 Then

                If SerialPort1.IsOpen Then SerialPort1.Close()
                Return "Communications Error"

            End If
        Loop

        If SerialPort1.ReadByte <> &H6 Then

            If SerialPort1.IsOpen Then SerialPort1.Close()
            Return "Communications Error"

        End If

        ' Writes indexes 0 to 1023. The extra element 1024 is never sent.
        SerialPort1.Write(UD, 0, 1024)
        If SerialPort1.IsOpen Then SerialPort1.Close()

        Return "OK"

    Catch ex As Exception
        If SerialPort1.IsOpen Then SerialPort1.Close()

        RaiseEvent CommunicationError()
        Return "Communications Error"

    End Try

End Function


End Class
