Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form
#Region "Barcode"


    ''' <summary>
    ''' Setting Checked here raises each CheckedChanged handler below, so dependent controls follow
    ''' their parent's stored bit. A box whose value does not change raises no event and keeps its
    ''' current Enabled state.
    ''' </summary>
    Private Sub RedrawBarcode()
        'config 1
        CheckBox15.Checked = IIf(M(5) And 128, True, False)
        ' Each And yields a number, and any nonzero result converts to True. For M(5)=&H84, bit
        ' 128 checks CheckBox15 above while bit 64 is clear, so this box is unchecked and
        ' CheckBox16_CheckedChanged disables CheckBox15 if the value changed.
        CheckBox16.Checked = IIf(M(5) And 64, True, False)
        CheckBox17.Checked = IIf(M(5) And 4, True, False)
        CheckBox18.Checked = IIf(M(5) And 8, True, False)
        CheckBox19.Checked = IIf(M(5) And 2, True, False)
        CheckBox20.Checked = IIf(M(5) And 1, True, False)
        ' CheckBox21 is set after its four children, CheckBox17 to CheckBox20, and its
        ' CheckedChanged handler then enables or disables them to match M(2) bit &H1.
        CheckBox21.Checked = IIf(M(2) And &H1, True, False)
        ' CheckBox27 gates CheckBox26 and CheckBox25 through its handler. It is set before them,
        ' which does no harm because the handler touches only Enabled, not Checked.
        CheckBox27.Checked = IIf(M(3) And &H2, True, False)
        ' Inverted bit: a set bit means unchecked. CheckBox31, 39, 42, 40, 44, 49 and 53 read
        ' their bits the same way.
        CheckBox26.Checked = IIf(M(30) And 16, False, True)
        CheckBox25.Checked = IIf(M(11) And 1, True, False)
        ' CheckBox30 gates GroupBox9, CheckBox29 and CheckBox28, so M(3) bit 8 decides whether
        ' those settings can be edited.
        CheckBox30.Checked = IIf(M(3) And 8, True, False)
        RadioButton9.Checked = IIf(M(6) And 1, True, False)
        CheckBox29.Checked = IIf(M(6) And 2, True, False)
        CheckBox28.Checked = IIf(M(30) And 4, True, False)
        ' CheckBox32 gates CheckBox31 only.
        CheckBox32.Checked = IIf(M(3) And 4, True, False)
        CheckBox31.Checked = IIf(M(28) And 8, False, True)
        ' CheckBox34 gates CheckBox33 and the whole of GroupBox11 and GroupBox10.
        CheckBox34.Checked = IIf(M(3) And 16, True, False)
        CheckBox33.Checked = IIf(M(28) And 2, True, False)
        ' A value of &H30 matches no case and leaves the group's current selection unchanged.
        Select Case (M(6) And &H30)
            ' For M(6)=&H25, &H25 And &H30 gives &H20, so RadioButton13 is checked. The same byte
            ' also checks RadioButton9 through bit 1.
            Case &H0 : RadioButton11.Checked = True
            Case &H10 : RadioButton12.Checked = True
            Case &H20 : RadioButton13.Checked = True
        End Select
        ' A value of &H80 matches no case and leaves the group's current selection unchanged.
        Select Case (M(6) And &HC0)
            Case &H0 : RadioButton15.Checked = True
            ' For M(6)=&H45, the masked value is &H40, so RadioButton16 is checked.
            Case &H40 : RadioButton16.Checked = True
            Case &HC0 : RadioButton14.Checked = True
        End Select
        ' CheckBox36 gates CheckBox35 and GroupBox12.
        CheckBox36.Checked = IIf(M(2) And &H10, True, False)
        ' Both bits &H40 and &H80 must be set. A single bit leaves the box unchecked.
        CheckBox35.Checked = IIf((M(10) And &HC0) = &HC0, True, False)
        ' The two-bit mask gives only 0 to 3 and each value has a case, so this group always gets
        ' a selection. For M(10)=&HC2, case 2 checks RadioButton17, and the &HC0 bits above also
        ' check CheckBox35.
        Select Case (M(10) And &H3)
            Case 0 : RadioButton20.Checked = True
            Case 1 : RadioButton18.Checked = True
            Case 2 : RadioButton17.Checked = True
            Case 3 : RadioButton19.Checked = True
        End Select
        ' CheckBox24 gates CheckBox23, CheckBox22 and GroupBox8.
        CheckBox24.Checked = IIf(M(2) And &H2, True, False)
        CheckBox23.Checked = IIf(M(7) And 2, True, False)
        CheckBox22.Checked = IIf(M(7) And 1, True, False)
        ' Setting a button False does not check another button in the group, so both are set.
        RadioButton1.Checked = IIf((M(7) And 4) = 0, True, False)
        RadioButton2.Checked = IIf((M(7) And 4) = 0, False, True)
        ' Exactly one of the two Click handlers runs, so after a redraw only one of TextBox1 and
        ' TextBox2 is enabled, together with its keypad button.
        If RadioButton1.Checked Then RadioButton1_Click(RadioButton1, EventArgs.Empty) Else RadioButton2_Click(RadioButton2, EventArgs.Empty)
        ' Each byte is padded to two hex digits. For example, M(16)=&HA and M(17)=&H3F give
        ' "0A3F".
        TextBox1.Text = IIf(M(16) < 16, "0", "") & Hex(M(16)) & IIf(M(17) < 16, "0", "") & Hex(M(17))
        ' This holds the same two bytes as TextBox1 plus M(18), so the two fields share their
        ' leading bytes.
        TextBox2.Text = IIf(M(16) < 16, "0", "") & Hex(M(16)) & IIf(M(17) < 16, "0", "") & Hex(M(17)) & IIf(M(18) < 16, "0", "") & Hex(M(18))

        'config 2
        CheckBox43.Checked = IIf(M(2) And &H20, True, False)
        CheckBox41.Checked = IIf(M(3) And &H1, True, False)
        CheckBox38.Checked = IIf(M(12) And &H4, True, False)
        CheckBox39.Checked = IIf(M(12) And &H1, False, True)
        CheckBox42.Checked = IIf(M(12) And &H2, False, True)
        CheckBox40.Checked = IIf(M(30) And &H2, False, True)

        ' This reads the same bit as CheckBox43. CheckBox41, 46, 51 and 55 all read M(3) bit &H1.
        CheckBox48.Checked = IIf(M(2) And &H20, True, False)
        CheckBox46.Checked = IIf(M(3) And &H1, True, False)
        CheckBox45.Checked = IIf(M(12) And &H20, True, False)
        CheckBox44.Checked = IIf(M(12) And &H10, False, True)
        CheckBox47.Checked = IIf(M(12) And &H8, True, False)

        ' CheckBox52 reads M(2) bit &H40, the bit just above &H20, which CheckBox43 and CheckBox48
        ' use.
        CheckBox52.Checked = IIf(M(2) And &H40, True, False)
        CheckBox51.Checked = IIf(M(3) And &H1, True, False)
        CheckBox50.Checked = IIf(M(12) And &H80, True, False)
        CheckBox49.Checked = IIf(M(12) And &H40, False, True)


        ' M(11) bit 2 takes priority over M(13) bit 8. RadioButton21 is checked only when neither
        ' bit is set.
        If (M(11) And 2) = 2 Then
            ' For M(11)=&H3 and M(13)=&H8, bit 2 of M(11) is tested first, so RadioButton23 is
            ' checked and the M(13) bit is ignored.
            RadioButton23.Checked = True
        ElseIf (M(13) And 8) = 8 Then
            RadioButton22.Checked = True
        Else
            RadioButton21.Checked = True
        End If

        ' CheckBox57 reads the top bit of M(2). Together with the other M(2) reads, this method
        ' uses all eight bits of that byte, from &H1 to &H80.
        CheckBox57.Checked = IIf(M(2) And &H80, True, False)
        CheckBox55.Checked = IIf(M(3) And &H1, True, False)
        CheckBox54.Checked = IIf(M(13) And 2, True, False)
        CheckBox53.Checked = IIf(M(13) And 1, False, True)
        CheckBox56.Checked = IIf(M(13) And 4, True, False)

        ' Only the exact value &H66 checks this box. Any other value unchecks it.
        CheckBox58.Checked = IIf(M(14) = &H66, True, False)

        ' Zero shows as an empty field. Other values are not padded, so &HD shows as "D".
        TextBox9.Text = IIf(M(67) = 0, "", Hex(M(67)))
        ' Hex gives uppercase digits, so M(70)=&H2B shows as "2B" in TextBox14.
        TextBox14.Text = IIf(M(70) = 0, "", Hex(M(70)))
        TextBox17.Text = IIf(M(76) = 0, "", Hex(M(76)))
        TextBox20.Text = IIf(M(73) = 0, "", Hex(M(73)))
        TextBox23.Text = IIf(M(75) = 0, "", Hex(M(75)))

        TextBox10.Text = IIf(M(64) = 0, "", Hex(M(64)))
        TextBox13.Text = IIf(M(66) = 0, "", Hex(M(66)))
        TextBox19.Text = IIf(M(71) = 0, "", Hex(M(71)))
        TextBox22.Text = IIf(M(69) = 0, "", Hex(M(69)))
        TextBox11.Text = IIf(M(72) = 0, "", Hex(M(72)))
        TextBox12.Text = IIf(M(74) = 0, "", Hex(M(74)))
        TextBox15.Text = IIf(M(68) = 0, "", Hex(M(68)))
        TextBox18.Text = IIf(M(65) = 0, "", Hex(M(65)))
        ' TextBox21 takes M(15), which lies outside the run of bytes 64 to 76 that feeds the boxes
        ' above.
        TextBox21.Text = IIf(M(15) = 0, "", Hex(M(15)))

        ' Each box is checked exactly when its matching byte above is nonzero.
        CheckBox73.Checked = IIf(M(67) = 0, False, True)
        ' Each change here raises the shared CheckBox73_CheckedChanged handler, which enables that
        ' row's code ID button and text box. For example, CheckBox70 drives Button50 and
        ' TextBox14, the box filled from M(70) above.
        CheckBox70.Checked = IIf(M(70) = 0, False, True)
        CheckBox63.Checked = IIf(M(76) = 0, False, True)
        CheckBox66.Checked = IIf(M(73) = 0, False, True)
        CheckBox69.Checked = IIf(M(75) = 0, False, True)


        ' CheckBox72 follows M(64), the byte shown in TextBox10, and its handler enables TextBox10
        ' together with Button46.
        CheckBox72.Checked = IIf(M(64) = 0, False, True)
        CheckBox60.Checked = IIf(M(66) = 0, False, True)
        CheckBox65.Checked = IIf(M(71) = 0, False, True)
        CheckBox68.Checked = IIf(M(69) = 0, False, True)
        CheckBox71.Checked = IIf(M(72) = 0, False, True)
        CheckBox59.Checked = IIf(M(74) = 0, False, True)
        CheckBox61.Checked = IIf(M(68) = 0, False, True)
        CheckBox64.Checked = IIf(M(65) = 0, False, True)
        ' CheckBox67 and TextBox21 both follow M(15), so an empty TextBox21 always goes with an
        ' unchecked box.
        CheckBox67.Checked = IIf(M(15) = 0, False, True)

        'config 3
        CheckBox76.Checked = IIf(M(32) And &H80, True, False)
        ' CheckBox76 above gates this box, CheckBox74 and CheckBox87 through its handler. For
        ' M(32)=&H81, CheckBox76 and CheckBox87 are checked, while this box and CheckBox74 stay
        ' unchecked.
        CheckBox75.Checked = IIf(M(32) And &H40, True, False)
        CheckBox74.Checked = IIf(M(32) And &H20, True, False)
        CheckBox87.Checked = IIf(M(32) And &H1, True, False) 'lightpen

        ' CheckBox80 gates CheckBox79, CheckBox78, CheckBox77 and GroupBox14, so M(2) bit &H4
        ' decides whether the settings under it can be edited.
        CheckBox80.Checked = IIf(M(2) And &H4, True, False)
        CheckBox79.Checked = IIf(M(7) And &H10, True, False)
        CheckBox78.Checked = IIf(M(7) And &H8, True, False) 'hand scanner, hand scanner button
        CheckBox77.Checked = IIf(M(4) And &H4, True, False) 'RS-232C

        ' M(7) bit &H20 picks the field. When it is clear, RadioButton4 is selected with TextBox4
        ' and Button40; when it is set, RadioButton3 is selected with TextBox3 and Button39.
        RadioButton4.Checked = IIf(M(7) And &H20, False, True)
        RadioButton3.Checked = IIf(M(7) And &H20, True, False)
        If RadioButton4.Checked Then RadioButton4_Click(RadioButton4, EventArgs.Empty) Else RadioButton3_Click(RadioButton3, EventArgs.Empty)
        ' For M(19)=0, M(20)=&HFF and M(21)=5, TextBox4 shows "00FF" and TextBox3 shows "00FF05".
        TextBox4.Text = IIf(M(19) < 16, "0", "") & Hex(M(19)) & IIf(M(20) < 16, "0", "") & Hex(M(20))
        TextBox3.Text = IIf(M(19) < 16, "0", "") & Hex(M(19)) & IIf(M(20) < 16, "0", "") & Hex(M(20)) & IIf(M(21) < 16, "0", "") & Hex(M(21))

        ' CheckBox83 gates CheckBox82, CheckBox81 and GroupBox15.
        CheckBox83.Checked = IIf(M(2) And &H8, True, False)
        CheckBox82.Checked = IIf(M(7) And &H80, True, False)
        CheckBox81.Checked = IIf(M(7) And &H40, True, False)
        ' RadioButton6_Click handles Click, which a programmatic Checked change does not raise.
        ' The checked button's handler is therefore called here, for TextBox6, TextBox5 and their
        ' buttons, as it is for the other pairs.
        RadioButton6.Checked = IIf(M(8) And &H1, False, True)
        ' M(8) bit &H1 picks the field. When it is clear, RadioButton6 is selected with TextBox6
        ' and Button42; when it is set, RadioButton5 is selected with TextBox5 and Button41.
        RadioButton5.Checked = IIf(M(8) And &H1, True, False)
        If RadioButton6.Checked Then RadioButton6_Click(RadioButton6, EventArgs.Empty) Else RadioButton5_Click(RadioButton5, EventArgs.Empty)
        TextBox6.Text = IIf(M(22) < 16, "0", "") & Hex(M(22)) & IIf(M(23) < 16, "0", "") & Hex(M(23))
        TextBox5.Text = IIf(M(22) < 16, "0", "") & Hex(M(22)) & IIf(M(23) < 16, "0", "") & Hex(M(23)) & IIf(M(24) < 16, "0", "") & Hex(M(24))

        ' CheckBox86 gates CheckBox85, CheckBox84 and GroupBox16 through its handler.
        CheckBox86.Checked = IIf(M(3) And &H20, True, False) 'Motorola
        CheckBox85.Checked = IIf(M(8) And &H4, True, False) 'OPOS
        CheckBox84.Checked = IIf(M(8) And &H2, True, False) 'Philips

        ' For M(8)=&H0D, bit &H8 is set, so RadioButton7 is chosen. Bits &H1 and &H4 also select
        ' RadioButton5 and check CheckBox85, while bit &H2 is clear and leaves CheckBox84
        ' unchecked.
        RadioButton8.Checked = IIf(M(8) And &H8, False, True)
        RadioButton7.Checked = IIf(M(8) And &H8, True, False)
        If RadioButton8.Checked Then RadioButton8_Click(RadioButton8, EventArgs.Empty) Else RadioButton7_Click(RadioButton7, EventArgs.Empty)
        ' TextBox8 shows M(25) and M(26), and TextBox7 adds M(27); each byte is padded to two
        ' digits.
        TextBox8.Text = IIf(M(25) < 16, "0", "") & Hex(M(25)) & IIf(M(26) < 16, "0", "") & Hex(M(26))
        TextBox7.Text = IIf(M(25) < 16, "0", "") & Hex(M(25)) & IIf(M(26) < 16, "0", "") & Hex(M(26)) & IIf(M(27) < 16, "0", "") & Hex(M(27))

        ' Value raises ArgumentOutOfRangeException if M(80) lies outside the control's Minimum to
        ' Maximum range.
        NumericUpDown1.Value = M(80)

    End Sub

    ''' <summary>
    ''' The active field's button gets image 1 and the inactive one image 0. RadioButton5_Click
    ''' mirrors this.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        TextBox6.Enabled = True
        Button42.Enabled = True

        TextBox5.Enabled = False
        Button41.Enabled = False

        Button42.Image = ImageList1.Images(1)
        Button41.Image = ImageList1.Images(0)

    End Sub

    ''' <summary>
    ''' TextBox5 and Button41 become active, and Button41_Click then fills TextBox5 from the keypad.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        TextBox6.Enabled = False
        Button42.Enabled = False

        TextBox5.Enabled = True
        Button41.Enabled = True

        Button42.Image = ImageList1.Images(0)
        Button41.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' TextBox4 and Button40 become active. Disabling Button39 also stops keypad entry into
    ''' TextBox3, because Button39_Click is what fills that box.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        TextBox4.Enabled = True
        Button40.Enabled = True

        TextBox3.Enabled = False
        Button39.Enabled = False

        ' Index 1 marks the active button and index 0 the inactive one, the same convention the
        ' code ID rows use.
        Button40.Image = ImageList1.Images(1)
        Button39.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' RadioButton3 makes TextBox3 and Button39 active, the reverse of RadioButton4_Click.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        TextBox4.Enabled = False
        Button40.Enabled = False

        TextBox3.Enabled = True
        Button39.Enabled = True

        Button40.Image = ImageList1.Images(0)
        Button39.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' RadioButton1 activates TextBox1 and Button37, and Button37_Click writes any non-empty keypad
    ''' result into TextBox1.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        TextBox1.Enabled = True
        Button37.Enabled = True

        TextBox2.Enabled = False
        Button38.Enabled = False

        Button37.Image = ImageList1.Images(1)
        Button38.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' RadioButton2 activates TextBox2, the three-byte field, together with Button38.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        TextBox1.Enabled = False
        Button37.Enabled = False

        TextBox2.Enabled = True
        Button38.Enabled = True

        Button37.Image = ImageList1.Images(0)
        Button38.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' RadioButton8 activates TextBox8 and Button61, whose Click handler fills TextBox8.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        TextBox8.Enabled = True
        Button61.Enabled = True

        TextBox7.Enabled = False
        Button60.Enabled = False

        Button61.Image = ImageList1.Images(1)
        Button60.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' RadioButton7 activates TextBox7 and Button60, whose Click handler fills TextBox7.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        TextBox8.Enabled = False
        Button61.Enabled = False

        TextBox7.Enabled = True
        Button60.Enabled = True

        Button61.Image = ImageList1.Images(0)
        Button60.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' The child boxes keep their Checked values while disabled. Only Enabled follows the parent.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        ' This runs on every change of CheckBox21, whether the change comes from the user or from
        ' RedrawBarcode, which sets the four children before this parent.
        If CheckBox21.Checked Then
            CheckBox20.Enabled = True
            CheckBox19.Enabled = True
            CheckBox18.Enabled = True
            CheckBox17.Enabled = True
        Else
            CheckBox20.Enabled = False
            CheckBox19.Enabled = False
            CheckBox18.Enabled = False
            CheckBox17.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' For M(5)=&amp;H80, CheckBox15 is checked but stays disabled once this box turns unchecked.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked Then
            CheckBox15.Enabled = True
        Else
            CheckBox15.Enabled = False
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked Then
            CheckBox26.Enabled = True
            CheckBox25.Enabled = True
        Else
            CheckBox26.Enabled = False
            CheckBox25.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disabling GroupBox9 also disables every control inside it, so its contents need no separate
    ''' lines here.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked Then
            GroupBox9.Enabled = True
            CheckBox29.Enabled = True
            CheckBox28.Enabled = True
        Else
            GroupBox9.Enabled = False
            CheckBox29.Enabled = False
            CheckBox28.Enabled = False
        End If
    End Sub

    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked Then
            CheckBox31.Enabled = True
        Else
            CheckBox31.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' GroupBox11 and GroupBox10 follow CheckBox34 as whole groups, together with CheckBox33.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked Then
            CheckBox33.Enabled = True
            GroupBox11.Enabled = True
            GroupBox10.Enabled = True
        Else
            CheckBox33.Enabled = False
            GroupBox11.Enabled = False
            GroupBox10.Enabled = False
        End If
    End Sub

    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked Then
            CheckBox35.Enabled = True
            GroupBox12.Enabled = True
        Else
            CheckBox35.Enabled = False
            GroupBox12.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' CheckBox24 gates the two boxes read from M(7) bits 2 and 1, along with GroupBox8.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked Then
            CheckBox23.Enabled = True
            CheckBox22.Enabled = True
            GroupBox8.Enabled = True
        Else
            CheckBox23.Enabled = False
            CheckBox22.Enabled = False
            GroupBox8.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox87 follows CheckBox76 like the other two children, although RedrawBarcode reads it
    ''' from M(32) bit &amp;H1.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked Then
            CheckBox75.Enabled = True
            CheckBox74.Enabled = True
            CheckBox87.Enabled = True
        Else
            CheckBox75.Enabled = False
            CheckBox74.Enabled = False
            CheckBox87.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' GroupBox14 is disabled along with the three boxes whenever CheckBox80, read from M(2) bit
    ''' &amp;H4, is unchecked.
    ''' </summary>
    Private Sub CheckBox80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged
        If CheckBox80.Checked Then
            CheckBox79.Enabled = True
            CheckBox78.Enabled = True
            CheckBox77.Enabled = True
            GroupBox14.Enabled = True
        Else
            CheckBox79.Enabled = False
            CheckBox78.Enabled = False
            CheckBox77.Enabled = False
            GroupBox14.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox83 follows M(2) bit &amp;H8. Unchecking it disables CheckBox82, CheckBox81 and the
    ''' whole of GroupBox15.
    ''' </summary>
    Private Sub CheckBox83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged
        If CheckBox83.Checked Then
            CheckBox82.Enabled = True
            CheckBox81.Enabled = True
            GroupBox15.Enabled = True
        Else
            CheckBox82.Enabled = False
            CheckBox81.Enabled = False
            GroupBox15.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox86 follows M(3) bit &amp;H20. Its children CheckBox85 and CheckBox84 read M(8) bits
    ''' &amp;H4 and &amp;H2.
    ''' </summary>
    Private Sub CheckBox86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox86.CheckedChanged
        If CheckBox86.Checked Then
            CheckBox85.Enabled = True
            CheckBox84.Enabled = True
            GroupBox16.Enabled = True
        Else
            CheckBox85.Enabled = False
            CheckBox84.Enabled = False
            GroupBox16.Enabled = False
        End If
    End Sub

#End Region
End Class
