''' <summary>
''' Edits the settings of one line of one form held in dForm, picked by the shared CurrentForm and
''' CurrentLine indexes, which must be set before the window opens. Load copies the stored values
''' into the controls, the CheckedChanged handlers enable or disable the matching inputs, and
''' button1 checks the fixed length and then writes every control back into dForm before closing.
''' Flags are stored as 1 or 0, and Align is stored as the combo index plus one, with 0 meaning no
''' fixed length.
''' </summary>
Public Class sfrmProperties

    ''' <summary>
    ''' Closes without writing anything, so dForm keeps the values it had when the window opened.
    ''' </summary>
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Me.Close()

    End Sub

    Private Sub sfrmProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indexes are zero-based, so CurrentForm 0 shows as "Form #1".
        label1.Text = "Form #" + (CurrentForm + 1).ToString
        label2.Text = "Line #" + (CurrentLine + 1).ToString

        cbInitValue.Checked = IIf(dForm(CurrentForm).InitValue(CurrentLine), True, False)
        tbInitialValue.Text = dForm(CurrentForm).InitialValue(CurrentLine)

        cbAddPrefix.Checked = IIf(dForm(CurrentForm).AddPrefix(CurrentLine) = 0, False, True)
        tbPrefix.Text = dForm(CurrentForm).Prefix(CurrentLine)

        cbAddSuffix.Checked = IIf(dForm(CurrentForm).AddSuffix(CurrentLine) = 0, False, True)
        tbSuffix.Text = dForm(CurrentForm).Suffix(CurrentLine)

        cbReadPartialBarcode.Checked = IIf(dForm(CurrentForm).ReadPartialBarcode(CurrentLine) = 0, False, True)
        tbStartPos.Text = dForm(CurrentForm).BarcodeStartPosition(CurrentLine).ToString
        tbMaxLength.Text = dForm(CurrentForm).BarcodeMaxLength(CurrentLine).ToString

        cbAutoEnter.Checked = IIf(dForm(CurrentForm).AutoENTER(CurrentLine) = 1, True, False) 'Fix case Auto ENTER

        tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString
        ' Align is saved as SelectedIndex + 1, so a stored 2 selects index 1, and a stored 0 gives
        ' -1, which clears the selection.
        cbxAlign.SelectedIndex = dForm(CurrentForm).Align(CurrentLine) - 1
        ' This runs after the length and align are loaded. If it unchecks the box and the change
        ' event fires, that handler blanks both fields.
        cbFixdata.Checked = IIf(dForm(CurrentForm).FixDataLength(CurrentLine) = 0, False, True)

        ' When mFix is set, these boxes can't be changed but still hold their loaded state, so
        ' button1 saves them back unchanged.
        If mFix Then
            cbAddPrefix.Enabled = False
            cbAddSuffix.Enabled = False
            cbReadPartialBarcode.Enabled = False
            cbAutoEnter.Enabled = False
        Else
            cbAddPrefix.Enabled = True
            cbAddSuffix.Enabled = True
            cbReadPartialBarcode.Enabled = True
            cbAutoEnter.Enabled = True
        End If
    End Sub
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' Validation runs before any write, so a rejected entry leaves dForm untouched. Val gives
        ' 0 for text like "abc", so that is rejected, while "12abc" passes as 12.
        If cbFixdata.Checked Then
            If tbFixDataLength.Text = "" Then
                MsgBox("Fix data length must > 0 ")
                Exit Sub
            Else
                If Val(tbFixDataLength.Text) <= 0 Then
                    MsgBox("Fix data length must > 0 ")
                    Exit Sub
                End If
            End If
        End If

        dForm(CurrentForm).InitValue(CurrentLine) = IIf(cbInitValue.Checked, 1, 0)
        dForm(CurrentForm).InitialValue(CurrentLine) = tbInitialValue.Text

        dForm(CurrentForm).AddPrefix(CurrentLine) = IIf(cbAddPrefix.Checked, 1, 0)
        dForm(CurrentForm).Prefix(CurrentLine) = tbPrefix.Text
        ' The stored length is the character count, so the prefix "AB" gives 2.
        dForm(CurrentForm).PrefixLength(CurrentLine) = IIf(tbPrefix.Text = "", 0, Len(tbPrefix.Text))

        dForm(CurrentForm).AddSuffix(CurrentLine) = IIf(cbAddSuffix.Checked, 1, 0)
        dForm(CurrentForm).Suffix(CurrentLine) = tbSuffix.Text
        dForm(CurrentForm).SuffixLength(CurrentLine) = IIf(tbSuffix.Text = "", 0, Len(tbSuffix.Text))

        dForm(CurrentForm).ReadPartialBarcode(CurrentLine) = IIf(cbReadPartialBarcode.Checked, 1, 0)
        ' ByteOf keeps a typed position or length within 0 to 255.
        dForm(CurrentForm).BarcodeStartPosition(CurrentLine) = IIf(tbStartPos.Text = "", 0, ByteOf(tbStartPos.Text))
        dForm(CurrentForm).BarcodeMaxLength(CurrentLine) = IIf(tbMaxLength.Text = "", 0, ByteOf(tbMaxLength.Text))


        dForm(CurrentForm).AutoENTER(CurrentLine) = IIf(cbAutoEnter.Checked, 1, 0) 'Add Auto ENTER

        ' When fixed length is off, length and align are both reset to 0. On the next load that
        ' gives SelectedIndex -1 and an unchecked box.
        If (cbFixdata.Checked = True) Then
            dForm(CurrentForm).FixDataLength(CurrentLine) = ByteOf(tbFixDataLength.Text)
            dForm(CurrentForm).Align(CurrentLine) = cbxAlign.SelectedIndex + 1
        Else
            dForm(CurrentForm).FixDataLength(CurrentLine) = 0
            dForm(CurrentForm).Align(CurrentLine) = 0
            tbFixDataLength.Text = "0"
        End If

        Me.Close()

    End Sub

    Private Sub cbInitValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInitValue.CheckedChanged
        If cbInitValue.Checked Then
            tbInitialValue.Enabled = True
        Else
            tbInitialValue.Enabled = False
        End If
    End Sub

    Private Sub cbAddPrefix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddPrefix.CheckedChanged
        If cbAddPrefix.Checked Then
            tbPrefix.Enabled = True
        Else
            tbPrefix.Enabled = False

        End If
    End Sub

    Private Sub cbAddSuffix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddSuffix.CheckedChanged
        If cbAddSuffix.Checked Then
            tbSuffix.Enabled = True
        Else
            tbSuffix.Enabled = False
        End If
    End Sub

    Private Sub cbReadPartialBarcode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbReadPartialBarcode.CheckedChanged
        If cbReadPartialBarcode.Checked Then
            tbStartPos.Enabled = True
            tbMaxLength.Enabled = True
        Else
            tbStartPos.Enabled = False
            tbMaxLength.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Any value above MaxVal is replaced by MaxVal. Setting Text raises this event again, but the
    ''' new value is no longer above MaxVal, so it stops there.
    ''' </summary>
    Private Sub tbMaxLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaxLength.TextChanged
        If Val(tbMaxLength.Text) > MaxVal Then
            tbMaxLength.Text = MaxVal.ToString
        End If
    End Sub

    Private Sub cbFixdata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFixdata.CheckedChanged
        If cbFixdata.Checked = True Then
            tbFixDataLength.Enabled = True
            cbxAlign.Enabled = True
            cbxAlign.Visible = True
            ' With no selection, SelectedItem is Nothing, which VB treats as equal to "". The
            ' first alignment becomes the default, for example after loading a stored Align of 0.
            If cbxAlign.SelectedItem = "" Then
                cbxAlign.SelectedIndex = 0
            End If

        Else
            tbFixDataLength.Enabled = False
            cbxAlign.Enabled = False
            cbxAlign.Visible = False
            ' The cleared length is saved as 0 by button1 while the box stays unchecked.
            tbFixDataLength.Text = ""
            cbxAlign.Text = ""
        End If
    End Sub
End Class
