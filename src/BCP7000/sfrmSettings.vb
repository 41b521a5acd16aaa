' Settings form for a BCP7000 device that packs the PC clock and the form's settings into one
' 24-character hex string, held in the shared field SD. Button3 sends that string with the
' password through ctrlBCP.Settings, Button2 saves it to a .dts file, and Button1 reads such a
' file back into the controls. The track bars mirror their values into the text boxes and Label9,
' which the packing code then reads. Port and baud text are copied onto ctrlBCP before each device
' call.
Imports ControllerBCP7000
Public Class sfrmSettings
    Dim ctrlBCP As New ControlBCP7000
    ''' <summary>
    ''' Last packed or loaded 24-hex-digit data string, shared by the send, save and open handlers.
    ''' </summary>
    Dim SD As String
    Private Sub sfrmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the port and baud combo boxes and the password box that every device call reads
        ' from.
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' SP holds nine bytes: first the seven BCD date/time bytes, then reused for the three
        ' settings values, with the two bytes of the Label9 value in SP(7) and SP(8).
        Dim SX As Integer, DT As DateTime, SP() As Byte
        'Data-array 
        ReDim SP(8)
        'Write DataTime
        DT = Now
        SX = DT.Year - 2000
        ' Packs each field as BCD. For example, minute 47 gives Int(4.7)*16 + 7 = 64 + 7 = &H47,
        ' so the hex digits read as the decimal value.
        SP(6) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Month
        SP(5) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Day
        SP(4) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.DayOfWeek
        SP(3) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Hour
        SP(2) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Minute
        SP(1) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Second
        SP(0) = Int(SX / 10) * 16 + SX Mod 10
        ' Sets the top bit of the day-of-week byte when CheckBox3 is checked; the save handler
        ' omits this flag.
        If CheckBox3.Checked Then SP(3) = SP(3) Or &H80
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)


        SD = ""


        ' Writes bytes 0 to 6 in order seconds, minutes, hour, weekday, day, month, year. Each
        ' byte becomes two hex digits, since a single digit such as "5" gets a leading "0" to make
        ' "05", which keeps every field at a fixed offset.
        For SX = 0 To 6
            SD = SD + IIf(Len(Hex(SP(SX))) > 1, "", "0") + Hex(SP(SX))
        Next SX

        ' SP(0) to SP(2) are overwritten here because the date/time bytes are already in SD; these
        ' settings land at string offsets 14, 16 and 18.
        SP(0) = Val(TBV.Text)
        ' When CheckBox1 is checked, the second value is sent as &HFF, whatever TBV1 shows.
        SP(1) = IIf(CheckBox1.Checked, &HFF, Val(TBV1.Text))
        SP(2) = Val(TBV2.Text)
        For SX = 0 To 2
            SD = SD + IIf(Len(Hex(SP(SX))) > 1, "", "0") + Hex(SP(SX))
        Next SX
        ' Splits the Label9 number into high and low bytes at offsets 20 and 22. For example, 300
        ' gives 1 and 44, written as "01" and "2C".
        SP(7) = Int(Val(Label9.Text) / 256)
        SD = SD + IIf(Len(Hex(SP(7))) > 1, "", "0") + Hex(SP(7))
        SP(8) = Val(Label9.Text) Mod 256
        SD = SD + IIf(Len(Hex(SP(8))) > 1, "", "0") + Hex(SP(8))

        'Write Data Block

        If ctrlBCP.Settings(tbPassword.Text, SD) Then ' Write Data Block
            Me.Close()
            MsgBox("OK. ")
        Else
            MsgBox("Failed! ")
        End If
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        ' Sends the TrackBar1 value with the password as a buzzer test. The result only drives the
        ' message box.
        If ctrlBCP.TestBuzzer(tbPassword.Text, TrackBar1.Value) Then ' Test Buzzer
            MsgBox("OK. ")
        Else
            MsgBox("Failed! ")
        End If
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            TrackBar2.Enabled = False
        Else
            TrackBar2.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim mDay, mMonth, mTime, mYear As String
        mYear = Now.Year.ToString
        mMonth = "JanFebMarAprMayJunJulAugSepOctNovDec"
        ' TimeOfDay.ToString begins "hh:mm:ss", so the first 8 characters give the time without
        ' fractional seconds.
        mTime = Now.TimeOfDay.ToString
        mDay = Now.Day.ToString
        ' Each month name is 3 letters wide in mMonth, so March gives index (3-1)*3 = 6 and "Mar".
        Label4.Text = mYear & "   " & mMonth.Substring((Now.Month - 1) * 3, 3) & "   " & mDay & ",  " & mTime.Substring(0, 8)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "(*.dts)|*.dts"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then Exit Sub
            ' Only a file of exactly 24 characters is accepted, which matches what the save
            ' handler writes.
            If Len(My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)) <> 24 Then
                MsgBox("Can't open file ! ", MsgBoxStyle.Critical, "Open")
            Else
                SD = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
                ' The leading 14 date/time characters are skipped; only the settings fields at
                ' offsets 14, 16, 18 and the 4-digit value at 20 are restored, each parsed as hex
                ' through the "&H" prefix.
                TrackBar1.Value = Val("&H" & SD.Substring(14, 2))
                TBV.Text = Val("&H" & SD.Substring(14, 2)).ToString
                TrackBar2.Value = Val("&H" & SD.Substring(16, 2))
                TBV1.Text = Val("&H" & SD.Substring(16, 2)).ToString
                TrackBar3.Value = Val("&H" & SD.Substring(18, 2))
                TBV2.Text = Val("&H" & SD.Substring(18, 2)).ToString
                Label9.Text = (Val("&H" & SD.Substring(20, 2)) * 256 + Val("&H" & SD.Substring(22, 2))).ToString
                ' Checking CheckBox4 also runs its handler, which zeroes and disables TrackBar4.
                If Label9.Text = "0" Then CheckBox4.Checked = True Else CheckBox4.Checked = False
                TrackBar4.Value = Val(Label9.Text)
                MsgBox("OK. ", , "Open")
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Builds the same layout as Button3 but without the weekday flag and without the CheckBox1
        ' override, and sets no baud rate because nothing is sent.
        Dim SX As Integer, DT As DateTime, SP() As Byte
        'Data-array 
        ReDim SP(8)
        'Write DataTime
        DT = Now
        SX = DT.Year - 2000
        SP(6) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Month
        SP(5) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Day
        SP(4) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.DayOfWeek
        SP(3) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Hour
        SP(2) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Minute
        SP(1) = Int(SX / 10) * 16 + SX Mod 10
        SX = DT.Second
        SP(0) = Int(SX / 10) * 16 + SX Mod 10
        ctrlBCP.PortName = cbbCOMPorts.Text

        SD = ""
        For SX = 0 To 6
            SD = SD + IIf(Len(Hex(SP(SX))) > 1, "", "0") + Hex(SP(SX))
        Next SX

        SP(0) = Val(TBV.Text)
        SP(1) = Val(TBV1.Text)
        SP(2) = Val(TBV2.Text)
        For SX = 0 To 2
            SD = SD + IIf(Len(Hex(SP(SX))) > 1, "", "0") + Hex(SP(SX))
        Next SX
        SP(7) = Int(Val(Label9.Text) / 256)
        SD = SD + IIf(Len(Hex(SP(7))) > 1, "", "0") + Hex(SP(7))
        SP(8) = Val(Label9.Text) Mod 256
        SD = SD + IIf(Len(Hex(SP(8))) > 1, "", "0") + Hex(SP(8))

        SaveFileDialog1.Filter = "(*.dts)|*.dts"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ' The False argument overwrites any existing file instead of appending, so the file
            ' stays at 24 characters.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, SD, False)
            MsgBox("O.K. ", , "Save")
        Else
            MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
        End If
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        TBV.Text = TrackBar1.Value.ToString
    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        ' Moving this bar feeds TBV1, which the packing code reads for the second settings byte.
        TBV1.Text = TrackBar2.Value
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        TBV2.Text = TrackBar3.Value.ToString
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            ' Setting the value to 0 also raises TrackBar3_ValueChanged, so TBV2 shows "0" before
            ' the bar is disabled.
            TrackBar3.Value = 0
            TrackBar3.Enabled = False
        Else
            TrackBar3.Enabled = True
        End If
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            TrackBar4.Value = 0
            TrackBar4.Enabled = False
        Else
            TrackBar4.Enabled = True
        End If
    End Sub

    Private Sub TrackBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged
        ' Label9 carries this value as text into the two trailing bytes of the packed string.
        Label9.Text = TrackBar4.Value
    End Sub
End Class
