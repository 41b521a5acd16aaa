' Lets the user fill the menu form's code ID boxes and several other text boxes through a modal
' keypad dialog, with the shared mKeyC field carrying each entry back. Fifteen buttons, Button45
' to Button59, share one handler that reads the button number from the control's name, writes at
' most two characters into the paired box (TextBox9 to TextBox23), and uses CompareText to reject
' an entry that another code ID box already holds. Fifteen check boxes, CheckBox59 to CheckBox73,
' share a handler that enables or disables one such button and its box together and swaps the
' button's image. Six further buttons copy the keypad entry unchanged into TextBox3 to TextBox8.
' Every keypad handler clears mKeyC before opening the pad, so an empty value afterwards means
' there is nothing to apply.
Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when mTxt equals the text of any code ID box except the one paired with button
    ''' number mNo. Each box pairs with the button numbered 36 higher, so "45" skips TextBox9 and
    ''' "59" skips TextBox23. This keeps the box being edited from being counted as its own
    ''' duplicate.
    ''' </summary>
    Private Function CompareText(ByVal mNo As String, ByVal mTxt As String) As Boolean
        ' The result starts False, and all fifteen checks run with no early exit. A match sets
        ' True and a later miss never resets it, so one match anywhere is enough. For example,
        ' with mNo "46", mTxt "12" and TextBox9 holding "12", the first check already makes the
        ' result True.
        CompareText = False
        ' mNo must be the button number, not the box number. Passing "9" would skip no box, and the
        ' edited box would then always match itself.
        If mNo <> "45" Then
            ' The test is a plain equality on the full text, so "1" and "01" count as different
            ' IDs. Boxes that are currently disabled are still compared, because their text is
            ' read whatever their Enabled state.
            If TextBox9.Text = mTxt Then CompareText = True
        End If
        If mNo <> "46" Then
            If TextBox10.Text = mTxt Then CompareText = True
        End If
        If mNo <> "47" Then
            If TextBox11.Text = mTxt Then CompareText = True
        End If
        If mNo <> "48" Then
            If TextBox12.Text = mTxt Then CompareText = True
        End If
        If mNo <> "49" Then
            If TextBox13.Text = mTxt Then CompareText = True
        End If
        If mNo <> "50" Then
            If TextBox14.Text = mTxt Then CompareText = True
        End If
        If mNo <> "51" Then
            If TextBox15.Text = mTxt Then CompareText = True
        End If
        If mNo <> "52" Then
            If TextBox16.Text = mTxt Then CompareText = True
        End If
        If mNo <> "53" Then
            If TextBox17.Text = mTxt Then CompareText = True
        End If
        If mNo <> "54" Then
            If TextBox18.Text = mTxt Then CompareText = True
        End If
        If mNo <> "55" Then
            If TextBox19.Text = mTxt Then CompareText = True
        End If
        If mNo <> "56" Then
            If TextBox20.Text = mTxt Then CompareText = True
        End If
        If mNo <> "57" Then
            If TextBox21.Text = mTxt Then CompareText = True
        End If
        If mNo <> "58" Then
            If TextBox22.Text = mTxt Then CompareText = True
        End If
        If mNo <> "59" Then
            If TextBox23.Text = mTxt Then CompareText = True
        End If
    End Function

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click, _
                                                                                                    Button46.Click, _
                                                                                                    Button47.Click, _
                                                                                                    Button48.Click, _
                                                                                                    Button49.Click, _
                                                                                                    Button50.Click, _
                                                                                                    Button51.Click, _
                                                                                                    Button52.Click, _
                                                                                                    Button53.Click, _
                                                                                                    Button54.Click, _
                                                                                                    Button55.Click, _
                                                                                                    Button56.Click, _
                                                                                                    Button57.Click, _
                                                                                                    Button58.Click, _
                                                                                                    Button59.Click
        ' The two digits after the six-letter prefix give the button number, so "Button45" yields
        ' "45". This only works because every button wired to this handler has a two-digit number.
        ' The same string then selects the case below and is passed to CompareText, which expects
        ' the button number rather than the box number.
        Dim mNo As String = sender.name.ToString.Substring(6, 2)
        ' mKeyC is cleared before the pad opens, so that a value left over from an earlier entry
        ' is not applied a second time when the pad closes without a new one.
        mKeyC = ""
        ' ShowDialog blocks until the pad is closed, so mKeyC is read only after the user has
        ' finished there.
        sfrmPad.ShowDialog()
        ' An empty result leaves every box unchanged and skips the duplicate check.
        If mKeyC <> "" Then
            Select Case mNo
                Case "45"
                    ' Only the first two characters are kept. For example, "123" becomes "12",
                    ' while "7" stays "7". Since mKeyC is not empty here, the box always ends up
                    ' with one or two characters.
                    TextBox9.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    ' The box is written before the check, so CompareText compares the new text.
                    ' Passing mNo makes it skip this box, so only the other fourteen boxes can
                    ' match.
                    If CompareText(mNo, TextBox9.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        ' On a duplicate, the box is emptied rather than restored, so any earlier
                        ' value it held is lost. Focus then returns to it so the user can enter
                        ' another ID.
                        TextBox9.Text = ""
                        TextBox9.Focus()
                    End If
                Case "46"
                    TextBox10.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    ' The same steps repeat for each pair, and each case must name the box that is
                    ' 36 lower than its button number, because that is the box CompareText skips.
                    If CompareText(mNo, TextBox10.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox10.Text = ""
                        TextBox10.Focus()
                    End If
                Case "47"
                    TextBox11.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox11.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox11.Text = ""
                        TextBox11.Focus()
                    End If
                Case "48"
                    TextBox12.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox12.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox12.Text = ""
                        TextBox12.Focus()
                    End If
                Case "49"
                    TextBox13.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox13.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox13.Text = ""
                        TextBox13.Focus()
                    End If
                Case "50"
                    TextBox14.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox14.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox14.Text = ""
                        TextBox14.Focus()
                    End If
                Case "51"
                    TextBox15.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox15.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox15.Text = ""
                        TextBox15.Focus()
                    End If
                Case "52"
                    TextBox16.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox16.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox16.Text = ""
                        TextBox16.Focus()
                    End If
                Case "53"
                    TextBox17.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox17.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox17.Text = ""
                        TextBox17.Focus()
                    End If
                Case "54"
                    TextBox18.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox18.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox18.Text = ""
                        TextBox18.Focus()
                    End If
                Case "55"
                    TextBox19.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox19.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox19.Text = ""
                        TextBox19.Focus()
                    End If
                Case "56"
                    TextBox20.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox20.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox20.Text = ""
                        TextBox20.Focus()
                    End If
                Case "57"
                    TextBox21.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox21.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox21.Text = ""
                        TextBox21.Focus()
                    End If
                Case "58"
                    TextBox22.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox22.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox22.Text = ""
                        TextBox22.Focus()
                    End If
                Case "59"
                    ' The last pair, Button59 and TextBox23, follows the same pattern. A button
                    ' number outside "45" to "59" matches no case and changes nothing.
                    TextBox23.Text = If(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)

                    If CompareText(mNo, TextBox23.Text) = True Then
                        MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation)
                        TextBox23.Text = ""
                        TextBox23.Focus()
                    End If
            End Select
        End If
    End Sub

    Private Sub CheckBox73_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged, _
                                                                                                        CheckBox60.CheckedChanged, _
                                                                                                        CheckBox61.CheckedChanged, _
                                                                                                        CheckBox62.CheckedChanged, _
                                                                                                        CheckBox63.CheckedChanged, _
                                                                                                        CheckBox64.CheckedChanged, _
                                                                                                        CheckBox65.CheckedChanged, _
                                                                                                        CheckBox66.CheckedChanged, _
                                                                                                        CheckBox67.CheckedChanged, _
                                                                                                        CheckBox68.CheckedChanged, _
                                                                                                        CheckBox69.CheckedChanged, _
                                                                                                        CheckBox70.CheckedChanged, _
                                                                                                        CheckBox71.CheckedChanged, _
                                                                                                        CheckBox72.CheckedChanged, _
                                                                                                        CheckBox73.CheckedChanged
        ' The two digits after "CheckBox" give the check box number, so "CheckBox59" yields "59".
        ' As with the buttons, this relies on every wired check box having a two-digit number.
        Dim mNo As String = sender.name.ToString.Substring(8, 2)

        ' The numbers do not run in step with the boxes. 59 to 69 map to Button48/TextBox12
        ' through Button59/TextBox23, skipping Button50. Then 70 maps to Button50/TextBox14, 71 to
        ' Button47/TextBox11, 72 to Button46/TextBox10 and 73 to Button45/TextBox9. A new pair
        ' therefore has to be added here by name, not by arithmetic.
        Select Case mNo
            Case "59"
                ' IIf returns an Object, which is converted back to Boolean here. Both branches
                ' are evaluated, which is harmless for these plain values.
                Button48.Enabled = IIf(CheckBox59.Checked = True, True, False)
                ' The image at index 1 marks an enabled button and index 0 a disabled one. Both
                ' indexes are evaluated on every change, so ImageList1 must hold at least two
                ' images or this line fails.
                Button48.Image = IIf(CheckBox59.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                ' Turning the box off only disables it and leaves its text in place. That text
                ' still takes part in CompareText's duplicate check for the other boxes.
                TextBox12.Enabled = IIf(CheckBox59.Checked = True, True, False)
            Case "60"
                Button49.Enabled = IIf(CheckBox60.Checked = True, True, False)
                Button49.Image = IIf(CheckBox60.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox13.Enabled = IIf(CheckBox60.Checked = True, True, False)
            Case "61"
                Button51.Enabled = IIf(CheckBox61.Checked = True, True, False)
                Button51.Image = IIf(CheckBox61.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox15.Enabled = IIf(CheckBox61.Checked = True, True, False)
            Case "62"
                Button52.Enabled = IIf(CheckBox62.Checked = True, True, False)
                Button52.Image = IIf(CheckBox62.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox16.Enabled = IIf(CheckBox62.Checked = True, True, False)
            Case "63"
                Button53.Enabled = IIf(CheckBox63.Checked = True, True, False)
                Button53.Image = IIf(CheckBox63.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox17.Enabled = IIf(CheckBox63.Checked = True, True, False)
            Case "64"
                Button54.Enabled = IIf(CheckBox64.Checked = True, True, False)
                Button54.Image = IIf(CheckBox64.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox18.Enabled = IIf(CheckBox64.Checked = True, True, False)
            Case "65"
                Button55.Enabled = IIf(CheckBox65.Checked = True, True, False)
                Button55.Image = IIf(CheckBox65.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox19.Enabled = IIf(CheckBox65.Checked = True, True, False)
            Case "66"
                Button56.Enabled = IIf(CheckBox66.Checked = True, True, False)
                Button56.Image = IIf(CheckBox66.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox20.Enabled = IIf(CheckBox66.Checked = True, True, False)
            Case "67"
                Button57.Enabled = IIf(CheckBox67.Checked = True, True, False)
                Button57.Image = IIf(CheckBox67.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox21.Enabled = IIf(CheckBox67.Checked = True, True, False)
            Case "68"
                Button58.Enabled = IIf(CheckBox68.Checked = True, True, False)
                Button58.Image = IIf(CheckBox68.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox22.Enabled = IIf(CheckBox68.Checked = True, True, False)
            Case "69"
                Button59.Enabled = IIf(CheckBox69.Checked = True, True, False)
                Button59.Image = IIf(CheckBox69.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox23.Enabled = IIf(CheckBox69.Checked = True, True, False)
            ' From here on the pairs break from the sequence above, so CheckBox70 controls
            ' Button50 and TextBox14.
            Case "70"
                Button50.Enabled = IIf(CheckBox70.Checked = True, True, False)
                Button50.Image = IIf(CheckBox70.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox14.Enabled = IIf(CheckBox70.Checked = True, True, False)
            Case "71"
                Button47.Enabled = IIf(CheckBox71.Checked = True, True, False)
                Button47.Image = IIf(CheckBox71.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox11.Enabled = IIf(CheckBox71.Checked = True, True, False)
            Case "72"
                Button46.Enabled = IIf(CheckBox72.Checked = True, True, False)
                Button46.Image = IIf(CheckBox72.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox10.Enabled = IIf(CheckBox72.Checked = True, True, False)
            ' CheckBox73 controls the first pair, Button45 and TextBox9. A number outside "59" to
            ' "73" matches no case and changes nothing.
            Case "73"
                Button45.Enabled = IIf(CheckBox73.Checked = True, True, False)
                Button45.Image = IIf(CheckBox73.Checked = True, ImageList1.Images.Item(1), ImageList1.Images.Item(0))
                TextBox9.Enabled = IIf(CheckBox73.Checked = True, True, False)
        End Select
    End Sub

    ''' <summary>
    ''' Unlike the code ID buttons, these six handlers copy the whole keypad entry into their box,
    ''' with no two-character limit and no duplicate check. Each one is wired to exactly one button,
    ''' and the pairs are Button39 with TextBox3, Button40 with TextBox4, Button41 with TextBox5,
    ''' Button42 with TextBox6, Button60 with TextBox7 and Button61 with TextBox8.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

        ' mKeyC is cleared first, so that only a value set while the pad is open can reach
        ' TextBox4.
        mKeyC = ""
        sfrmPad.ShowDialog()

        ' An empty result leaves the box's current text as it is, instead of blanking it.
        If mKeyC = "" Then
            Exit Sub
        End If

        ' The entry is copied as is, with no trimming or length limit.
        TextBox4.Text = mKeyC
    End Sub

    ''' <summary>
    ''' This handler follows the same steps as Button40's, but writes to TextBox3.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click

        mKeyC = ""
        sfrmPad.ShowDialog()

        If mKeyC = "" Then
            Exit Sub
        End If

        TextBox3.Text = mKeyC
    End Sub

    ''' <summary>
    ''' This handler follows the same steps, but writes to TextBox6.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click

        mKeyC = ""
        sfrmPad.ShowDialog()

        If mKeyC = "" Then
            Exit Sub
        End If

        TextBox6.Text = mKeyC
    End Sub

    ''' <summary>
    ''' This handler follows the same steps, but writes to TextBox5.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click

        mKeyC = ""
        sfrmPad.ShowDialog()

        If mKeyC = "" Then
            Exit Sub
        End If

        TextBox5.Text = mKeyC
    End Sub

    ''' <summary>
    ''' This handler follows the same steps, but writes to TextBox7.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click

        mKeyC = ""
        sfrmPad.ShowDialog()

        If mKeyC = "" Then
            Exit Sub
        End If

        TextBox7.Text = mKeyC
    End Sub

    ''' <summary>
    ''' This handler follows the same steps, but writes to TextBox8.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click

        mKeyC = ""
        sfrmPad.ShowDialog()

        If mKeyC = "" Then
            Exit Sub
        End If

        TextBox8.Text = mKeyC
    End Sub

End Class
