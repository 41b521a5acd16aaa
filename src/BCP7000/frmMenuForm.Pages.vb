' Edits a template made of numbered menus and forms held in dMenu and dForm, plus a start point
' and up to two delimiter characters. RedrawMenu and RedrawForm copy one record into the controls.
' The name combos save the record on screen through SaveCurrentMenu or SaveCurrentForm before
' switching, and mFirst and mFirstForm skip that save while Load fills the controls. Load also
' keeps a copy of the loaded state in bMenu, bForm, the b-prefixed start and delimiter fields, and
' N. The delimiter code and character boxes mirror each other, and OK closes the form only when
' SaveSetting returns True.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMenuForm
	Inherits System.Windows.Forms.Form

    Private Sub RedrawMenu(ByVal mMenu As Integer)
        cbMenuESC.SelectedIndex = idConvert(dMenu(mMenu).Esc)
        tbCaption.Text = dMenu(mMenu).Caption
        ' Data is a bit set: bit 1 drives bPass, bit 2 bSaveCap and bit 4 bSaveSel. For example,
        ' Data = 5 checks bPass and bSaveSel and clears bSaveCap. Option Strict Off lets the
        ' Object from IIf go straight into Checked.
        bPass.Checked = IIf((dMenu(mMenu).Data And 1) = 1, True, False)
        bSaveCap.Checked = IIf((dMenu(mMenu).Data And 2) = 2, True, False)
        bSaveSel.Checked = IIf((dMenu(mMenu).Data And 4) = 4, True, False)
        ' Record slots 0 to 9 map to controls 1 to 10. Each text box takes the item caption, and
        ' each combo takes the next target run through idConvert, as Esc is.
        tbItem1.Text = dMenu(mMenu).Item(0)
        cbNext1.SelectedIndex = idConvert(dMenu(mMenu).NextItem(0))
        tbItem2.Text = dMenu(mMenu).Item(1)
        cbNext2.SelectedIndex = idConvert(dMenu(mMenu).NextItem(1))
        tbItem3.Text = dMenu(mMenu).Item(2)
        cbNext3.SelectedIndex = idConvert(dMenu(mMenu).NextItem(2))
        tbItem4.Text = dMenu(mMenu).Item(3)
        cbNext4.SelectedIndex = idConvert(dMenu(mMenu).NextItem(3))
        tbItem5.Text = dMenu(mMenu).Item(4)
        cbNext5.SelectedIndex = idConvert(dMenu(mMenu).NextItem(4))
        tbItem6.Text = dMenu(mMenu).Item(5)
        cbNext6.SelectedIndex = idConvert(dMenu(mMenu).NextItem(5))
        tbItem7.Text = dMenu(mMenu).Item(6)
        cbNext7.SelectedIndex = idConvert(dMenu(mMenu).NextItem(6))
        tbItem8.Text = dMenu(mMenu).Item(7)
        cbNext8.SelectedIndex = idConvert(dMenu(mMenu).NextItem(7))
        tbItem9.Text = dMenu(mMenu).Item(8)
        cbNext9.SelectedIndex = idConvert(dMenu(mMenu).NextItem(8))
        tbItem10.Text = dMenu(mMenu).Item(9)
        cbNext10.SelectedIndex = idConvert(dMenu(mMenu).NextItem(9))
    End Sub
	
	Private Sub cbMenuName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMenuName.SelectedIndexChanged
		' The save runs while CurrentMenu still holds the menu being left. During Load, mFirst is
		' True, so only the redraw happens.
		If Not mFirst Then
			SaveCurrentMenu()
		End If
		CurrentMenu = cbMenuName.SelectedIndex
		RedrawMenu(CurrentMenu)
	End Sub
	
    Private Sub frmMenuForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Both flags stay True until every control is filled. This makes the SelectedIndexChanged
        ' handlers raised by the assignments below skip their save step.
        mFirstForm = True
        mFirst = True
        CurrentMenu = 0
        CurrentForm = 0
        tbcAPTemplate.SelectedIndex = 0
        MyTab = 0
        cbName.SelectedIndex = 0
        ' SelectedIndexChanged fires only when the index actually changes. If a combo is already
        ' at 0, its handler does not run, so each redraw is also called directly.
        Call RedrawForm(0)
        cbMenuName.SelectedIndex = 0
        Call RedrawMenu(0)
        Call RedrawBarcode()
        ' Only a StartFrom of 129 shows Form1. Any other value shows Menu1.
        cbStartFrom.Text = IIf(StartFrom = 129, "Form1", "Menu1")
        ' Delimiter2 is read only when Delimiter1 is nonzero. For example, Delimiter1 = 44 and
        ' Delimiter2 = 0 give tbV1 "44", an empty tbV2 and a count of "1". Setting tbV1 also fills
        ' tbC1 through tbV1_TextChanged.
        If Delimiter1 = 0 Then
            tbV1.Text = ""
            tbV2.Text = ""
            cbDelimiter.Text = "0"
        Else
            tbV1.Text = Delimiter1.ToString
            If Delimiter2 = 0 Then
                tbV2.Text = ""
                cbDelimiter.Text = "1"
            Else
                tbV2.Text = Delimiter2.ToString
                cbDelimiter.Text = "2"
            End If
        End If
        ' From here on, switching menus or forms saves the one being left.
        mFirst = False
        mFirstForm = False
        ' This runs after all controls are filled, so bMenu, bForm, the delimiters and N hold the
        ' state as loaded, not any partly edited state. The menus and forms are copied, as the
        ' editor changes dMenu and dForm in place.
        Dim i As Integer
        For i = 0 To 9
            bMenu(i) = CopyOf(dMenu(i))
            bForm(i) = CopyOf(dForm(i))
        Next
        bStartFrom = StartFrom
        bDelimiter1 = Delimiter1
        bDelimiter2 = Delimiter2
        For i = 0 To 127
            N(i) = M(i)
        Next
    End Sub
	
    Private Sub cbDelimiter_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbDelimiter.SelectedIndexChanged
        ' The count text decides which code and character boxes can be edited. "1" opens the first
        ' pair only, and any text other than "0" or "1" opens both pairs.
        If cbDelimiter.Text = "1" Then
            tbV1.Enabled = True
            tbC1.Enabled = True
            tbV2.Enabled = False
            tbC2.Enabled = False
        ElseIf cbDelimiter.Text = "0" Then
            tbV1.Enabled = False
            tbC1.Enabled = False
            tbV2.Enabled = False
            tbC2.Enabled = False
            ' Clearing a code box also clears its character box through the TextChanged handlers,
            ' and the reverse holds too.
            tbV1.Text = ""
            tbV2.Text = ""
            tbC1.Text = ""
            tbC2.Text = ""
        Else
            tbV1.Enabled = True
            tbC1.Enabled = True
            tbV2.Enabled = True
            tbC2.Enabled = True
        End If
    End Sub
	
    Private Sub tbV1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbV1.TextChanged
        If tbV1.Text <> "" Then
            ' Val reads only the leading number, so "12abc" gives 12 and "abc" gives 0, which
            ' becomes Chr(0). An out-of-range value shows the message but leaves tbC1 as it was.
            If Val(tbV1.Text) > 255 Or Val(tbV1.Text) < 0 Then
                MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
            Else
                ' CInt rounds fractions, so "65.7" writes Chr(66) into tbC1. That write raises
                ' tbC1_TextChanged, which rewrites tbV1 as "66".
                tbC1.Text = Chr(CInt(Val(tbV1.Text)))
            End If

        Else
            tbC1.Text = ""
        End If
    End Sub

    Private Sub tbV2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbV2.TextChanged
        If tbV2.Text <> "" Then
            ' Applies the same range check and conversion to the second delimiter.
            If Val(tbV2.Text) > 255 Or Val(tbV2.Text) < 0 Then
                MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
            Else
                tbC2.Text = Chr(CInt(Val(tbV2.Text)))
            End If

        Else
            tbC2.Text = ""
        End If
    End Sub


    Private Sub tbC1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbC1.TextChanged
        If tbC1.Text <> "" Then
            ' Asc reads only the first character, so "AB" gives 65. This handler and
            ' tbV1_TextChanged write into each other. For example, typing 065 leaves tbC1 as
            ' Chr(65), and tbV1 is rewritten as "65".
            tbV1.Text = Asc(tbC1.Text).ToString
        Else
            tbV1.Text = ""
        End If
    End Sub

    Private Sub tbC2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbC2.TextChanged
        If tbC2.Text <> "" Then
            tbV2.Text = Asc(tbC2.Text).ToString
        Else
            tbV2.Text = ""
        End If
    End Sub


    Private Sub btOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btOK.Click
        ' The form stays open when SaveSetting returns False. mModified and mOpen are set only
        ' after a successful save and before Close.
        If SaveSetting() Then
            MsgBox("OK ", MsgBoxStyle.Information, "Save Template")
            mModified = True
            mOpen = True
            Me.Close()
        End If
    End Sub

    Private Sub cbName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbName.SelectedIndexChanged
        ' Follows the same pattern as the menu combo. The form on screen is saved under the old
        ' CurrentForm before the index moves.
        If Not mFirstForm Then
            SaveCurrentForm()
        End If
        CurrentForm = cbName.SelectedIndex
        Call RedrawForm(CurrentForm)
    End Sub

    Private Sub RedrawForm(ByVal mForm As Integer)
        ' Esc and NextItem pass through idConvert. The stamp, record, data type and source values
        ' are used as list indexes directly, so each must lie within its combo's item range, or
        ' setting SelectedIndex throws.
        cbESC.SelectedIndex = idConvert(dForm(mForm).Esc)
        cbNext.SelectedIndex = idConvert(dForm(mForm).NextItem)
        cbDateStamp.SelectedIndex = dForm(mForm).DateStamp
        cbTimeStamp.SelectedIndex = dForm(mForm).TimeStamp
        cbRecord.SelectedIndex = dForm(mForm).Record
        ' The data types are set before MaxLength. A DataType handler that writes 50 into a
        ' MaxLength box is therefore overruled by the stored value a few lines below.
        DataType1.SelectedIndex = dForm(mForm).DataType(0)
        DataType2.SelectedIndex = dForm(mForm).DataType(1)
        DataType3.SelectedIndex = dForm(mForm).DataType(2)
        DataType4.SelectedIndex = dForm(mForm).DataType(3)
        DataType5.SelectedIndex = dForm(mForm).DataType(4)
        DataType6.SelectedIndex = dForm(mForm).DataType(5)
        DataType7.SelectedIndex = dForm(mForm).DataType(6)
        DataType8.SelectedIndex = dForm(mForm).DataType(7)
        Prompt1.Text = dForm(mForm).Prompt(0)
        Prompt2.Text = dForm(mForm).Prompt(1)
        Prompt3.Text = dForm(mForm).Prompt(2)
        Prompt4.Text = dForm(mForm).Prompt(3)
        Prompt5.Text = dForm(mForm).Prompt(4)
        Prompt6.Text = dForm(mForm).Prompt(5)
        Prompt7.Text = dForm(mForm).Prompt(6)
        Prompt8.Text = dForm(mForm).Prompt(7)
        DataSource1.SelectedIndex = dForm(mForm).InputSource(0)
        DataSource2.SelectedIndex = dForm(mForm).InputSource(1)
        DataSource3.SelectedIndex = dForm(mForm).InputSource(2)
        DataSource4.SelectedIndex = dForm(mForm).InputSource(3)
        DataSource5.SelectedIndex = dForm(mForm).InputSource(4)
        DataSource6.SelectedIndex = dForm(mForm).InputSource(5)
        DataSource7.SelectedIndex = dForm(mForm).InputSource(6)
        DataSource8.SelectedIndex = dForm(mForm).InputSource(7)
        MaxLength1.Text = dForm(mForm).MaxLength(0).ToString
        MaxLength2.Text = dForm(mForm).MaxLength(1).ToString
        MaxLength3.Text = dForm(mForm).MaxLength(2).ToString
        MaxLength4.Text = dForm(mForm).MaxLength(3).ToString
        MaxLength5.Text = dForm(mForm).MaxLength(4).ToString
        MaxLength6.Text = dForm(mForm).MaxLength(5).ToString
        MaxLength7.Text = dForm(mForm).MaxLength(6).ToString
        MaxLength8.Text = dForm(mForm).MaxLength(7).ToString
        MinLength1.Text = dForm(mForm).MinLength(0).ToString
        MinLength2.Text = dForm(mForm).MinLength(1).ToString
        MinLength3.Text = dForm(mForm).MinLength(2).ToString
        MinLength4.Text = dForm(mForm).MinLength(3).ToString
        MinLength5.Text = dForm(mForm).MinLength(4).ToString
        MinLength6.Text = dForm(mForm).MinLength(5).ToString
        MinLength7.Text = dForm(mForm).MinLength(6).ToString
        MinLength8.Text = dForm(mForm).MinLength(7).ToString
    End Sub

    Private Sub DataType1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DataType1.SelectedIndexChanged
        ' Index 0 disables the whole row. Index 1 or 2 enables every field, while 3 and above
        ' enable only the prompt, with 3 also enabling Property. No selection (-1) falls to the
        ' last branch and enables everything.
        If DataType1.SelectedIndex = 0 Then
            Prompt1.Enabled = False
            DataSource1.Enabled = False
            MaxLength1.Enabled = False
            MinLength1.Enabled = False
            Property1.Enabled = False
        ElseIf DataType1.SelectedIndex > 2 Then
            Prompt1.Enabled = True
            DataSource1.Enabled = False
            MaxLength1.Enabled = False
            MinLength1.Enabled = False
            If DataType1.SelectedIndex = 3 Then
                Property1.Enabled = True
                ' Option Strict Off turns the integer into the text "50". MaxLength is disabled
                ' here, so the user cannot change it.
                MaxLength1.Text = 50
            Else
                Property1.Enabled = False
            End If
        Else
            Prompt1.Enabled = True
            DataSource1.Enabled = True
            MaxLength1.Enabled = True
            MinLength1.Enabled = True
            Property1.Enabled = True
        End If
    End Sub

    Private Sub DataType2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DataType2.SelectedIndexChanged
        ' This row tests the shown text against "None" rather than index 0. An index above 2 still
        ' picks the prompt-only case, as in DataType1.
        If DataType2.Text = "None" Then
            Prompt2.Enabled = False
            DataSource2.Enabled = False
            MaxLength2.Enabled = False
            MinLength2.Enabled = False
            Property2.Enabled = False
        ElseIf DataType2.SelectedIndex > 2 Then
            Prompt2.Enabled = True
            DataSource2.Enabled = False
            MaxLength2.Enabled = False
            MinLength2.Enabled = False
            If DataType2.SelectedIndex = 3 Then
                Property2.Enabled = True
                MaxLength2.Text = 50
            Else
                Property2.Enabled = False
            End If
        Else
            Prompt2.Enabled = True
            DataSource2.Enabled = True
            MaxLength2.Enabled = True
            MinLength2.Enabled = True
            Property2.Enabled = True
        End If
    End Sub

    Private Sub DataType3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DataType3.SelectedIndexChanged
        ' Applies the same enable rules as DataType2 to row 3.
        If DataType3.Text = "None" Then
            Prompt3.Enabled = False
            DataSource3.Enabled = False
            MaxLength3.Enabled = False
            MinLength3.Enabled = False
            Property3.Enabled = False
        ElseIf DataType3.SelectedIndex > 2 Then
            Prompt3.Enabled = True
            DataSource3.Enabled = False
            MaxLength3.Enabled = False
            MinLength3.Enabled = False
            If DataType3.SelectedIndex = 3 Then
                Property3.Enabled = True
                MaxLength3.Text = 50
            Else
                Property3.Enabled = False
            End If
        Else
            Prompt3.Enabled = True
            DataSource3.Enabled = True
            MaxLength3.Enabled = True
            MinLength3.Enabled = True
            Property3.Enabled = True
        End If
    End Sub

    Private Sub DataType4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DataType4.SelectedIndexChanged
        ' Applies the same enable rules as DataType2 to row 4.
        If DataType4.Text = "None" Then
            Prompt4.Enabled = False
            DataSource4.Enabled = False
            MaxLength4.Enabled = False
            MinLength4.Enabled = False
            Property4.Enabled = False
        ElseIf DataType4.SelectedIndex > 2 Then
            Prompt4.Enabled = True
            DataSource4.Enabled = False
            MaxLength4.Enabled = False
            MinLength4.Enabled = False
            If DataType4.SelectedIndex = 3 Then
                Property4.Enabled = True
                MaxLength4.Text = 50
            Else
                Property4.Enabled = False
            End If
        Else
            Prompt4.Enabled = True
            DataSource4.Enabled = True
            MaxLength4.Enabled = True
            MinLength4.Enabled = True
            Property4.Enabled = True
        End If
    End Sub

End Class
