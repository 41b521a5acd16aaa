''' <summary>
''' Sends the in-memory menu and form template to the device over a serial port, one byte at a time
''' in a fixed layout. On load, the port, baud-rate and password controls are prepared. The two
''' combo boxes keep MyCOMPort and cBaudRate in step with the user's choice. Clicking OK opens the
''' port, sends the padded password and an "M", and streams the template only after the device
''' replies with an ACK byte (6). Text fields are turned into bytes by ConvertCode and zero-padded
''' to fixed widths, and each write step advances a progress bar whose maximum equals the number of
''' steps.
''' </summary>
Public Class sfrmDownload

    Private Sub sfrmDownload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hands the port list, the baud-rate box and the password box to FillConnection, so they
        ' are populated before OK can be pressed.
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
    End Sub

    ''' <summary>
    ''' Streams the template in this order: ten menus, three global bytes, ten forms, the 128-byte M
    ''' block, the alignment pairs, and then zero padding. The device reads fields by position, so
    ''' reordering or resizing any write breaks the layout.
    ''' </summary>
    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Dim SendByte(0) As Byte
        Dim I, J, K, intCount As Integer
        Dim ToBuffer() As Byte

        ' PortName cannot be changed while the port is open, so any open session is closed first.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = cbbCOMPorts.Text
        ' Counts progress steps, not bytes. The menus give 10 × (3 + 10 × 2) = 230 steps, the
        ' global bytes give 3, and the forms give 10 × (6 + 8 × 16) = 1340. The last three blocks
        ' add one step each: 230 + 3 + 1340 + 3 = 1576.
        ProgressBar1.Maximum = 1576
        ProgressBar1.Value = 0
        intCount = 0

        Try
            With SerialPort1
                ' cBaudRate comes from ComboBox1 through Val. A value of 0 makes this assignment
                ' throw, and the Catch below handles it.
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
            SerialPort1.Open()

            ' Passwords shorter than 10 characters are padded with spaces, so "abc" goes out as
            ' "abc" plus seven spaces plus "M". Longer passwords are sent unchanged, which pushes
            ' the "M" past position 10.
            SerialPort1.Write(CStr(IIf(Len(tbPassword.Text) < 10, tbPassword.Text & Space(10 - Len(tbPassword.Text)), tbPassword.Text) + "M"))

            SerialPort1.ReadTimeout = 3000
            ' A silent device makes ReadByte throw a TimeoutException after 3 seconds, which lands
            ' in the Catch. Any reply other than 6 takes the Else branch.
            If SerialPort1.ReadByte = 6 Then
                '1. Write Menu Structure:
                For I = 0 To 9
                    ' Each menu takes 1 + 18 + 1 + 10 × 19 = 210 bytes and 23 progress steps.
                    SendByte(0) = dMenu(I).Esc
                    SerialPort1.Write(SendByte, 0, 1) 'Send Esc
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount
                    ' The buffer sized here is also used by the item loop below, which has no
                    ' ReDim of its own. All 18 positions are rewritten each time, so no old text
                    ' carries over.
                    ReDim ToBuffer(17) '8-->18
                    For K = 1 To 18
                        ' Text longer than 18 characters is cut off, and shorter text is
                        ' zero-filled. For example, "Main" becomes 4 converted bytes followed by
                        ' 14 zeros.
                        If K <= Len(dMenu(I).Caption) Then
                            ToBuffer(K - 1) = ConvertCode(AscW(Mid(dMenu(I).Caption, K, 1)))

                        Else
                            ToBuffer(K - 1) = 0
                        End If
                    Next
                    SerialPort1.Write(ToBuffer, 0, 18) 'Send Caption
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = dMenu(I).Data
                    SerialPort1.Write(SendByte, 0, 1) 'Send Data
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    ' Each of the ten items is an 18-byte text followed by its NextItem byte.
                    For J = 0 To 9
                        For K = 1 To 18
                            If K <= Len(dMenu(I).Item(J)) Then
                                ToBuffer(K - 1) = ConvertCode(AscW(Mid(dMenu(I).Item(J), K, 1)))
                            Else
                                ToBuffer(K - 1) = 0
                            End If
                        Next
                        SerialPort1.Write(ToBuffer, 0, 18) 'Send Caption
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dMenu(I).NextItem(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send Data
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount
                    Next
                Next I
                ' These three single bytes are sent once, between the menus and the forms.
                SendByte(0) = StartFrom
                SerialPort1.Write(SendByte, 0, 1) 'Send StartFrom
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                SendByte(0) = Delimiter1
                SerialPort1.Write(SendByte, 0, 1) 'Send Delimiter1
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                SendByte(0) = Delimiter2
                SerialPort1.Write(SendByte, 0, 1) 'Send Delimiter2
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                ' Each form is six header bytes followed by eight fields of 100 bytes each, 806
                ' bytes in all. It takes 6 + 8 × 16 = 134 progress steps.
                For I = 0 To 9
                    SendByte(0) = dForm(I).DateStamp
                    SerialPort1.Write(SendByte, 0, 1) 'Send DataStamp
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = dForm(I).Esc
                    SerialPort1.Write(SendByte, 0, 1) 'Send Esc
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = 0
                    SerialPort1.Write(SendByte, 0, 1) 'Send Dummy for CRLF
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = dForm(I).NextItem
                    SerialPort1.Write(SendByte, 0, 1) 'Send NextItem
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = dForm(I).Record
                    SerialPort1.Write(SendByte, 0, 1) 'Send Record
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    SendByte(0) = dForm(I).TimeStamp
                    SerialPort1.Write(SendByte, 0, 1) 'Send TimeStamp
                    intCount = intCount + 1
                    ProgressBar1.Value = intCount

                    For J = 0 To 7
                        SendByte(0) = dForm(I).DataType(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).DataType(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).InputSource(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).InputSource(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = 0
                        SerialPort1.Write(SendByte, 0, 1) 'Send Dummy for CRLF
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).MaxLength(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).MaxLength(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).MinLength(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).MinLength(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        ' The prompt is cut or zero-padded to 18 bytes, the same rule as the menu
                        ' texts.
                        ReDim ToBuffer(17)
                        For K = 1 To 18
                            If K <= Len(dForm(I).Prompt(J).ToString) Then
                                ToBuffer(K - 1) = ConvertCode(AscW(Mid(dForm(I).Prompt(J).ToString, K, 1)))
                            Else
                                ToBuffer(K - 1) = 0
                            End If
                        Next
                        SerialPort1.Write(ToBuffer, 0, 18) 'Send dForm(I).Prompt(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).InitValue(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).InitValue(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        ' The initial-value text gets a 50-byte slot, the widest in the layout.
                        ReDim ToBuffer(49)
                        For K = 1 To 50
                            If K <= Len(dForm(I).InitialValue(J).ToString) Then
                                ToBuffer(K - 1) = ConvertCode(AscW(Mid(dForm(I).InitialValue(J).ToString, K, 1)))
                            Else
                                ToBuffer(K - 1) = 0
                            End If
                        Next
                        SerialPort1.Write(ToBuffer, 0, 50) 'Send dForm(I).InitialValue(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).AddPrefix(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).AddPrefix(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        ' This 10-byte buffer is also the one the suffix loop fills, since that
                        ' loop has no ReDim. Changing the prefix width here would change the
                        ' suffix width too.
                        ReDim ToBuffer(9)
                        For K = 1 To 10
                            If K <= Len(dForm(I).Prefix(J).ToString) Then
                                ToBuffer(K - 1) = ConvertCode(AscW(Mid(dForm(I).Prefix(J).ToString, K, 1)))
                            Else
                                ToBuffer(K - 1) = 0
                            End If
                        Next
                        SerialPort1.Write(ToBuffer, 0, 10) 'Send dForm(I).Prefix
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).AddSuffix(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).AddSuffix(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        ' Reuses the 10-byte buffer from the prefix step and overwrites every
                        ' position, so nothing from the prefix is left behind.
                        For K = 1 To 10
                            If K <= Len(dForm(I).Suffix(J).ToString) Then
                                ToBuffer(K - 1) = ConvertCode(AscW(Mid(dForm(I).Suffix(J).ToString, K, 1)))
                            Else
                                ToBuffer(K - 1) = 0
                            End If
                        Next
                        SerialPort1.Write(ToBuffer, 0, 10) 'Send dForm(I).AddSuffix
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).ReadPartialBarcode(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).ReadPartialBarcode(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).BarcodeStartPosition(J)
                        ' The step is counted before the write here, unlike the other fields. The
                        ' bar still updates only after the byte is sent.
                        intCount = intCount + 1
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).BarcodeStartPosition(K)
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).BarcodeMaxLength(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).BarcodeMaxLength
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                        SendByte(0) = dForm(I).AutoENTER(J)
                        SerialPort1.Write(SendByte, 0, 1) 'Send dForm(I).AutoENTER(K)
                        intCount = intCount + 1
                        ProgressBar1.Value = intCount

                    Next

                Next

                'Send M
                SerialPort1.Write(M, 0, 128)
                ' The whole 128-byte M block counts as a single progress step.
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                ' Sends 10 forms × 8 fields × 2 bytes = 160 bytes, counted as one step.
                For I = 0 To 9
                    For J = 0 To 7
                        SendByte(0) = dForm(I).FixDataLength(J)
                        SerialPort1.Write(SendByte, 0, 1)
                        SendByte(0) = dForm(I).Align(J)
                        SerialPort1.Write(SendByte, 0, 1)
                    Next
                Next
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                ' Sends 1888 zero bytes as one step. This brings the counter to exactly 1576, the
                ' bar's Maximum.
                For I = 0 To 1887
                    SendByte(0) = 0
                    SerialPort1.Write(SendByte, 0, 1)
                Next
                intCount = intCount + 1
                ProgressBar1.Value = intCount

                ' Reached only after every write has succeeded. The port is closed before the form
                ' is.
                MsgBox("Transmit O.K. ", MsgBoxStyle.OkOnly, "Download AP Template")
                If SerialPort1.IsOpen Then
                    SerialPort1.Close()
                End If
                ' Keeps the port that just worked so it can be used next time.
                MyCOMPort = SerialPort1.PortName

                Me.Close()
            Else
                ' The device answered, but not with 6. The port is closed without sending the
                ' template.
                MsgBox("Communications failed to establish.   " & Chr(13) & Chr(10) & _
            "Check physical connections and  " & Chr(13) & Chr(10) & _
            "make sure BCP-7000 is powered up.", MsgBoxStyle.Information, "Download AP Template")

                SerialPort1.Close()
            End If
        Catch ex As Exception
            ' Catches failures from opening the port, a zero or invalid baud rate, the 3-second
            ' read timeout and any failed write. A transfer that breaks partway leaves the device
            ' with only part of the template.
            MsgBox("Communications failed to establish.   " & Chr(13) & Chr(10) & _
            "Check physical connections and  " & Chr(13) & Chr(10) & _
            "make sure BCP-7000 is powered up.")
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
        End Try

    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Val reads the leading number, so "9600" gives 9600. Text without leading digits gives 0,
        ' which then fails when the port is configured.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Stores the choice at once, so the rest of the program sees the new port even if no
        ' download is made.
        MyCOMPort = cbbCOMPorts.Text


    End Sub

    ''' <summary>
    ''' Maps one UTF-16 code value from AscW to a single device byte. Values up to 128 pass through
    ''' unchanged. Higher values are re-encoded into a Windows code page chosen from the application
    ''' culture.
    ''' </summary>
    Private Function ConvertCode(ByVal mT As Integer) As Byte
        Dim xbyte(1) As Byte

        If mT > 128 Then
            ' Splits the value into little-endian bytes to match Encoding.Unicode. For "č" (269),
            ' the high byte is Int(269 / 256) = 1 and the low byte is 269 And 255 = 13.
            ' Windows-1250 then turns this into 232.
            xbyte(1) = Int(mT / 256)
            xbyte(0) = mT And 255

            Dim sTargetEncoding As System.Text.Encoding
            Dim sTargetName As String
            Dim sTargetBytes() As Byte
            ' The first two letters of the culture's English name pick the code page. "Czech…"
            ' gives "Cz" and "German…" gives "Ge".
            sTargetName = My.Application.Culture.EnglishName.Substring(0, 2)

            Select Case (sTargetName)
                Case "Cz"
                    sTargetEncoding = System.Text.Encoding.GetEncoding("Windows-1250")
                    sTargetBytes = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, sTargetEncoding, xbyte)
                Case "Ge"
                    sTargetEncoding = System.Text.Encoding.GetEncoding("Windows-1252")
                    sTargetBytes = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, sTargetEncoding, xbyte)
                ' For every other culture, each character above 128 is sent as "?" (63).
                Case Else
                    Return Asc("?"c)
            End Select

            ' Both code pages use one byte per character, so the first byte of the converted
            ' result is the whole character.
            Return sTargetBytes(0)
        Else
            Return mT
        End If
    End Function
End Class
