' Collects the template settings shown on the form's tabs into shared state and reports whether
' every check passed. SaveSetting first stores menu data through SaveCurrentMenu and resolves the
' start form and the two delimiter characters. It then calls SaveCurrentForm and packs checkbox
' and radio button states into single bits, bit fields and whole bytes of the M array. Most of
' these writes read the old byte and change only one bit, so bits that no control on this form
' sets keep their value. Four barcode length pairs are checked in nested order; a failure shows a
' message, switches to the matching tab and BarcodeConfig page, selects the offending text and
' makes the function return False. Only a run that passes every check stores M(80) and returns
' True, and a failed run keeps every write made before the failing check.
Option Explicit On

Imports ControllerBCP7000.MMS

Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every early Exit Function and every fall-through to End Function returns the default False,
    ''' so callers see True only from the single Return at the end.
    ''' </summary>
    Private Function SaveSetting() As Boolean
        ' SaveCurrentMenu runs before any validation, so menu data is stored even when this
        ' function later returns False.
        Call SaveCurrentMenu()
        ' StartFrom is assigned before the blank check below: "Form1" gives 129, and any other
        ' text, blank included, gives 1.
        StartFrom = IIf(cbStartFrom.Text = "Form1", 129, 1)
        ' Both blank checks are skipped when the delimiter mode is "0", because that mode stores
        ' no delimiter characters.
        If cbStartFrom.Text = "" And cbDelimiter.Text <> "0" Then
            tbcAPTemplate.SelectedIndex = 3
            MsgBox("'Program start from' can't be blank !", MsgBoxStyle.Critical, "Save Template")
            Exit Function
        End If
        If tbC1.Text = "" And cbDelimiter.Text <> "0" Then
            tbcAPTemplate.SelectedIndex = 3
            MsgBox("'Data field delimiter' can't be blank !", MsgBoxStyle.Critical, "Save Template")
            Exit Function
        End If
        ' Asc uses only the first character of tbC1, so "," gives 44 and any further characters
        ' are ignored.
        If cbDelimiter.Text = "0" Then
            Delimiter1 = 0
        Else
            Delimiter1 = Asc(tbC1.Text)
        End If
        ' Mode "1" keeps one delimiter and zeroes Delimiter2, mode "0" zeroes both, and every
        ' other mode requires a second character in tbC2.
        If (cbDelimiter.Text = "1") Then
            Delimiter2 = 0
        Else
            If (cbDelimiter.Text = "0") Then
                Delimiter1 = 0
                Delimiter2 = 0
            Else
                If tbC2.Text = "" Then
                    tbcAPTemplate.SelectedIndex = 3
                    MsgBox("'Data field delimiter' can't be blank !", MsgBoxStyle.Critical, "Save Template")
                    Exit Function
                End If
                Delimiter2 = Asc(tbC2.Text)
            End If
        End If
        ' SaveCurrentForm runs only after the delimiter checks have passed.
        Call SaveCurrentForm()
        ' Each IIf either ORs in one bit or ANDs with a byte mask that clears only that bit; for
        ' example, M(5) = &H0F with CheckBox17 unchecked gives &H0F And &HFB = &H0B.
        M(2) = IIf(CheckBox21.Checked, M(2) Or 1, M(2) And &HFE)
        M(5) = IIf(CheckBox20.Checked, M(5) Or 1, M(5) And &HFE)
        M(5) = IIf(CheckBox19.Checked, M(5) Or 2, M(5) And &HFD)
        M(5) = IIf(CheckBox18.Checked, M(5) Or 8, M(5) And &HF7)
        M(5) = IIf(CheckBox17.Checked, M(5) Or &H4, M(5) And &HFB)
        M(5) = IIf(CheckBox16.Checked, M(5) Or &H40, M(5) And &HBF)
        M(5) = IIf(CheckBox15.Checked, M(5) Or &H80, M(5) And &H7F)
        M(2) = IIf(CheckBox24.Checked, M(2) Or 2, M(2) And &HFD)
        M(7) = IIf(CheckBox23.Checked, M(7) Or 2, M(7) And &HFD)
        M(7) = IIf(CheckBox22.Checked, M(7) Or 1, M(7) And &HFE)
        ' This failure branch has no Exit Function, but the rest of the work sits in the Else, so
        ' control falls through to End Function and the function returns False.
        If TextBox1.TextLength <> 4 Then
            MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            tbcAPTemplate.SelectedIndex = 2
            BarcodeConfig.SelectedIndex = 6
            TextBox1.SelectionStart = 0
            TextBox1.SelectionLength = TextBox1.TextLength
            TextBox1.Focus()
        ElseIf TextBox2.TextLength <> 6 Then
            MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            tbcAPTemplate.SelectedIndex = 2
            BarcodeConfig.SelectedIndex = 6
            TextBox2.SelectionStart = 0
            TextBox2.SelectionLength = TextBox2.TextLength
            TextBox2.Focus()
        Else
            ' The radio button picks the 4-digit or the 6-digit source, and each pair of hex
            ' digits becomes one byte: "1A2B" gives M(16) = &H1A (26), M(17) = &H2B (43) and M(18)
            ' = 0. Bit &H4 of M(7) records which source was used. If neither radio button is
            ' checked, M(16) to M(18) and that bit stay unchanged.
            If RadioButton1.Checked Then
                M(16) = Val("&H" & TextBox1.Text.Substring(0, 2))
                M(17) = Val("&H" & TextBox1.Text.Substring(2, 2))
                M(18) = 0
                M(7) = M(7) And &HFB
                ' The button for the chosen option gets image 1 and the other button gets image 0;
                ' this runs before the later length checks, so the images change even if a later
                ' check fails.
                Button37.Image = ImageList1.Images(1)
                Button38.Image = ImageList1.Images(0)
            ElseIf RadioButton2.Checked Then
                M(16) = Val("&H" & TextBox2.Text.Substring(0, 2))
                M(17) = Val("&H" & TextBox2.Text.Substring(2, 2))
                M(18) = Val("&H" & TextBox2.Text.Substring(4, 2))
                M(7) = M(7) Or &H4
                Button37.Image = ImageList1.Images(0)
                Button38.Image = ImageList1.Images(1)

            End If
            M(3) = IIf(CheckBox27.Checked, M(3) Or &H2, M(3) And &HFD)
            ' This bit is inverted: checking CheckBox26 clears &H10 of M(30), and leaving it
            ' unchecked sets that bit.
            M(30) = IIf(CheckBox26.Checked, M(30) And &HEF, M(30) Or &H10)
            M(11) = IIf(CheckBox25.Checked, M(11) Or &H1, M(11) And &HFE)
            M(3) = IIf(CheckBox30.Checked, M(3) Or &H8, M(3) And &HF7)
            M(6) = IIf(RadioButton9.Checked, M(6) Or &H1, M(6) And &HFE)
            M(6) = IIf(CheckBox29.Checked, M(6) Or &H2, M(6) And &HFD)
            M(30) = IIf(CheckBox28.Checked, M(30) Or &H4, M(30) And &HFB)
            M(3) = IIf(CheckBox32.Checked, M(3) Or &H4, M(3) And &HFB)
            ' This bit is inverted as well: a checked CheckBox31 clears bit &H8 of M(28).
            M(28) = IIf(CheckBox31.Checked, M(28) And &HF7, M(28) Or &H8)
            M(3) = IIf(CheckBox34.Checked, M(3) Or &H10, M(3) And &HEF)
            M(28) = IIf(CheckBox33.Checked, M(28) Or &H2, M(28) And &HFD)
            ' Bits 4-5 of M(6) form a two-bit field: &HCF clears both bits, then RadioButton12
            ' writes 01, RadioButton11 writes 00, and any other choice writes 10 (&H20).
            If RadioButton12.Checked Then
                M(6) = (M(6) And &HCF) Or &H10
            ElseIf RadioButton11.Checked Then
                M(6) = (M(6) And &HCF) Or &H0
            Else
                M(6) = (M(6) And &HCF) Or &H20
            End If
            ' Bits 6-7 of M(6) are handled the same way with mask &H3F, giving &H40, 0 or &HC0, so
            ' the pattern &H80 is never written here.
            If RadioButton16.Checked Then
                M(6) = (M(6) And &H3F) Or &H40
            ElseIf RadioButton15.Checked Then
                M(6) = (M(6) And &H3F) Or &H0
            Else
                M(6) = (M(6) And &H3F) Or &HC0
            End If

            M(2) = IIf(CheckBox36.Checked, M(2) Or &H10, M(2) And &HEF)
            ' CheckBox35 sets or clears both top bits of M(10) together.
            M(10) = IIf(CheckBox35.Checked, M(10) Or &HC0, M(10) And &H3F)
            ' Clearing bits 0-1 first lets the addition below act like an OR for a value from 0 to
            ' 3; for example, M(10) = &HC3 with RadioButton18 becomes &HC0 + 1 = &HC1.
            M(10) = M(10) And &HFC
            If RadioButton20.Checked Then
                M(10) = M(10)
            ElseIf RadioButton18.Checked Then
                M(10) = M(10) + &H1
            ElseIf RadioButton17.Checked Then
                M(10) = M(10) + &H2
            Else
                M(10) = M(10) + &H3
            End If

            ' Bit 5 of M(2) is the Enable of both EAN-13 and UPC-A, set when either box is checked.
            M(2) = IIf(CheckBox43.Checked Or CheckBox48.Checked, M(2) Or &H20, M(2) And &HDF)
            ' Bit 0 of M(3) is set when any one of the four boxes is checked and cleared only when
            ' all four are unchecked.
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or &H1, M(3) And &HFE)
            M(12) = IIf(CheckBox38.Checked, M(12) Or &H4, M(12) And &HFB)
            ' CheckBox39 and CheckBox42 are inverted: checking either box clears its bit of M(12),
            ' and the same holds for CheckBox40 on bit &H2 of M(30).
            M(12) = IIf(CheckBox39.Checked, M(12) And &HFE, M(12) Or &H1)
            M(12) = IIf(CheckBox42.Checked, M(12) And &HFD, M(12) Or &H2)
            M(30) = IIf(CheckBox40.Checked, M(30) And &HFD, M(30) Or &H2)
            M(2) = IIf(CheckBox43.Checked Or CheckBox48.Checked, M(2) Or &H20, M(2) And &HDF)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or &H1, M(3) And &HFE)
            M(12) = IIf(CheckBox45.Checked, M(12) Or &H20, M(12) And &HDF)
            ' CheckBox44 and CheckBox49 are inverted too: checking them clears &H10 and &H40 of
            ' M(12).
            M(12) = IIf(CheckBox44.Checked, M(12) And &HEF, M(12) Or &H10)
            M(12) = IIf(CheckBox47.Checked, M(12) Or &H8, M(12) And &HF7)
            M(2) = IIf(CheckBox52.Checked, M(2) Or &H40, M(2) And &HBF)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or &H1, M(3) And &HFE)
            M(12) = IIf(CheckBox50.Checked, M(12) Or &H80, M(12) And &H7F)
            M(12) = IIf(CheckBox49.Checked, M(12) And &HBF, M(12) Or &H40)

            ' Bit &H8 of M(13) is set for either Enable; bit &H2 of M(11) only for RadioButton23.
            If RadioButton21.Checked Then
                M(11) = M(11) And &HFD
                M(13) = M(13) And &HF7
            Else
                M(11) = IIf(RadioButton23.Checked, M(11) Or &H2, M(11) And &HFD)
                M(13) = M(13) Or &H8
            End If
            M(2) = IIf(CheckBox57.Checked, M(2) Or &H80, M(2) And &H7F)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or &H1, M(3) And &HFE)
            M(13) = IIf(CheckBox54.Checked, M(13) Or &H2, M(13) And &HFD)
            ' CheckBox53 is inverted: a checked box clears bit 0 of M(13).
            M(13) = IIf(CheckBox53.Checked, M(13) And &HFE, M(13) Or &H1)
            M(13) = IIf(CheckBox56.Checked, M(13) Or &H4, M(13) And &HFB)
            ' The whole byte M(14) is overwritten with &H66 or 0, not a single bit, so any other
            ' bits it held are lost.
            M(14) = IIf(CheckBox58.Checked, &H66, &H0)
            ' Each optional value follows the same rule: when checked, the whole text box is read
            ' as hex (for example, "1F" gives 31), and when unchecked, the byte is 0.
            If CheckBox73.Checked Then
                M(67) = Val("&H" & TextBox9.Text)
            Else
                M(67) = 0
            End If
            If CheckBox70.Checked Then
                M(70) = Val("&H" & TextBox14.Text)
            Else
                M(70) = 0
            End If
            If CheckBox63.Checked Then
                M(76) = Val("&H" & TextBox17.Text)
            Else
                M(76) = 0
            End If
            If CheckBox66.Checked Then
                M(73) = Val("&H" & TextBox20.Text)
            Else
                M(73) = 0
            End If
            If CheckBox69.Checked Then
                M(75) = Val("&H" & TextBox23.Text)
            Else
                M(75) = 0
            End If
            If CheckBox72.Checked Then
                M(64) = Val("&H" & TextBox10.Text)
            Else
                M(64) = 0
            End If
            If CheckBox60.Checked Then
                M(66) = Val("&H" & TextBox13.Text)
            Else
                M(66) = 0
            End If
            If CheckBox62.Checked Then

            Else

            End If
            If CheckBox65.Checked Then
                M(71) = Val("&H" & TextBox19.Text)
            Else
                M(71) = 0
            End If
            If CheckBox68.Checked Then
                M(69) = Val("&H" & TextBox22.Text)
            Else
                M(69) = 0
            End If
            If CheckBox71.Checked Then
                M(72) = Val("&H" & TextBox11.Text)
            Else
                M(72) = 0
            End If
            If CheckBox59.Checked Then
                M(74) = Val("&H" & TextBox12.Text)
            Else
                M(74) = 0
            End If
            If CheckBox61.Checked Then
                M(68) = Val("&H" & TextBox15.Text)
            Else
                M(68) = 0
            End If
            If CheckBox64.Checked Then
                M(65) = Val("&H" & TextBox18.Text)
            Else
                M(65) = 0
            End If
            If CheckBox67.Checked Then
                M(15) = Val("&H" & TextBox21.Text)
            Else
                M(15) = 0
            End If
            ' M(32) is rebuilt from scratch instead of masked: with CheckBox76 and CheckBox74
            ' checked and CheckBox75 unchecked, the sum is &H80 + &H20 = &HA0. A checked
            ' CheckBox87 then makes it &HA1, and bits 1-4 always end up zero.
            M(32) = IIf(CheckBox76.Checked, &H80, &H0) + _
            IIf(CheckBox75.Checked, &H40, &H0) + _
            IIf(CheckBox74.Checked, &H20, &H0)
            M(32) = IIf(CheckBox87.Checked, M(32) Or &H1, M(32) And &HFE)

            M(2) = IIf(CheckBox80.Checked, M(2) Or &H4, M(2) And &HFB)
            M(7) = IIf(CheckBox79.Checked, M(7) Or &H10, M(7) And &HEF)
            M(7) = IIf(CheckBox78.Checked, M(7) Or &H8, M(7) And &HF7)
            M(4) = IIf(CheckBox77.Checked, M(4) Or &H4, M(4) And &HFB)
            ' This is the second length pair (BarcodeConfig page 14); as with the first pair, a
            ' failure falls through and returns False.
            If TextBox4.TextLength <> 4 Then
                MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                tbcAPTemplate.SelectedIndex = 2
                BarcodeConfig.SelectedIndex = 14
                TextBox4.SelectionStart = 0
                TextBox4.SelectionLength = TextBox4.TextLength
                TextBox4.Focus()
            ElseIf TextBox3.TextLength <> 6 Then

                MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                tbcAPTemplate.SelectedIndex = 2
                BarcodeConfig.SelectedIndex = 14
                TextBox3.SelectionStart = 0
                TextBox3.SelectionLength = TextBox3.TextLength
                TextBox3.Focus()
            Else
                ' These three bytes go to M(19) to M(21), and bit &H20 of M(7) records whether the
                ' 6-digit TextBox3 source was used.
                If RadioButton4.Checked Then
                    M(19) = Val("&H" & TextBox4.Text.Substring(0, 2))
                    M(20) = Val("&H" & TextBox4.Text.Substring(2, 2))
                    M(21) = 0
                    M(7) = M(7) And &HDF
                    Button40.Image = ImageList1.Images(1)
                    Button39.Image = ImageList1.Images(0)
                ElseIf RadioButton3.Checked Then
                    M(19) = Val("&H" & TextBox3.Text.Substring(0, 2))
                    M(20) = Val("&H" & TextBox3.Text.Substring(2, 2))
                    M(21) = Val("&H" & TextBox3.Text.Substring(4, 2))
                    M(7) = M(7) Or &H20
                    Button40.Image = ImageList1.Images(0)
                    Button39.Image = ImageList1.Images(1)
                End If
                M(2) = IIf(CheckBox83.Checked, M(2) Or &H8, M(2) And &HF7)
                M(7) = IIf(CheckBox82.Checked, M(7) Or &H80, M(7) And &H7F)
                M(7) = IIf(CheckBox81.Checked, M(7) Or &H40, M(7) And &HBF)
                ' This is the third length pair (page 15); it exits at once, with the same False
                ' result as the fall-through cases.
                If TextBox6.TextLength <> 4 Then
                    MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                    tbcAPTemplate.SelectedIndex = 2
                    BarcodeConfig.SelectedIndex = 15
                    TextBox6.SelectionStart = 0
                    TextBox6.SelectionLength = TextBox6.TextLength
                    TextBox6.Focus()
                    Exit Function
                ElseIf TextBox5.TextLength <> 6 Then
                    MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                    tbcAPTemplate.SelectedIndex = 2
                    BarcodeConfig.SelectedIndex = 15
                    TextBox5.SelectionStart = 0
                    TextBox5.SelectionLength = TextBox5.TextLength
                    TextBox5.Focus()
                    Exit Function
                Else
                    ' These bytes go to M(22) to M(24), and bit 0 of M(8) marks the 6-digit
                    ' TextBox5 source.
                    If RadioButton6.Checked Then
                        M(22) = Val("&H" & TextBox6.Text.Substring(0, 2))
                        M(23) = Val("&H" & TextBox6.Text.Substring(2, 2))
                        M(24) = 0
                        M(8) = M(8) And &HFE
                        Button42.Image = ImageList1.Images(1)
                        Button41.Image = ImageList1.Images(0)
                    ElseIf RadioButton5.Checked Then
                        M(22) = Val("&H" & TextBox5.Text.Substring(0, 2))
                        M(23) = Val("&H" & TextBox5.Text.Substring(2, 2))
                        M(24) = Val("&H" & TextBox5.Text.Substring(4, 2))
                        M(8) = M(8) Or &H1
                        Button42.Image = ImageList1.Images(0)
                        Button41.Image = ImageList1.Images(1)
                    End If
                    M(3) = IIf(CheckBox86.Checked, M(3) Or &H20, M(3) And &HDF)
                    M(8) = IIf(CheckBox85.Checked, M(8) Or &H4, M(8) And &HFB)
                    M(8) = IIf(CheckBox84.Checked, M(8) Or &H2, M(8) And &HFD)
                    ' This is the fourth length pair (page 16); it is reached only when all
                    ' earlier pairs have passed.
                    If TextBox8.TextLength <> 4 Then
                        MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                        tbcAPTemplate.SelectedIndex = 2
                        BarcodeConfig.SelectedIndex = 16
                        TextBox8.SelectionStart = 0
                        TextBox8.SelectionLength = TextBox8.TextLength
                        TextBox8.Focus()
                        Exit Function
                    ElseIf TextBox7.TextLength <> 6 Then
                        MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                        tbcAPTemplate.SelectedIndex = 2
                        BarcodeConfig.SelectedIndex = 16
                        TextBox7.SelectionStart = 0
                        TextBox7.SelectionLength = TextBox7.TextLength
                        TextBox7.Focus()
                        Exit Function
                    Else
                        ' These bytes go to M(25) to M(27), and bit &H8 of M(8) marks the 6-digit
                        ' TextBox7 source.
                        If RadioButton8.Checked Then
                            M(25) = Val("&H" & TextBox8.Text.Substring(0, 2))
                            M(26) = Val("&H" & TextBox8.Text.Substring(2, 2))
                            M(27) = 0
                            M(8) = M(8) And &HF7
                            Button61.Image = ImageList1.Images(1)
                            Button60.Image = ImageList1.Images(0)
                        ElseIf RadioButton7.Checked Then
                            M(25) = Val("&H" & TextBox7.Text.Substring(0, 2))
                            M(26) = Val("&H" & TextBox7.Text.Substring(2, 2))
                            M(27) = Val("&H" & TextBox7.Text.Substring(4, 2))
                            M(8) = M(8) Or &H8
                            Button61.Image = ImageList1.Images(0)
                            Button60.Image = ImageList1.Images(1)
                        End If
                        ' M(80) takes NumericUpDown1's current value and is written only after all
                        ' four length pairs are valid.
                        M(80) = NumericUpDown1.Value
                        Return True
                    End If
                End If

            End If
        End If
    End Function
End Class
