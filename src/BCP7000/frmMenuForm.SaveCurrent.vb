' Copies what the user entered on the form page and the menu page of a tab control into the dForm
' and dMenu entries chosen by CurrentForm and CurrentMenu, and can overwrite that working state
' from the b-prefixed values and N. Saving is driven by the tab control: when the selected tab
' changes, the page that was showing is written back before MyTab moves on. The save methods
' therefore rely on CurrentForm or CurrentMenu still naming the entry that page shows. Next and
' escape choices share one index mapping, while type, source and stamp choices keep the raw index.
' One shared TextChanged handler holds the eight maximum-length boxes at 50 or below as the user
' types.
Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form

    Private WithEvents MinLength1 As System.Windows.Forms.TextBox
    Private WithEvents DataSource1 As System.Windows.Forms.ComboBox
    Private WithEvents Prompt1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents because the tab handler below attaches to it through a Handles clause,
    ''' and a Handles clause only works on WithEvents fields.
    ''' </summary>
    Private WithEvents tbcAPTemplate As System.Windows.Forms.TabControl
    Private WithEvents cbRecord As System.Windows.Forms.ComboBox
    Private WithEvents cbTimeStamp As System.Windows.Forms.ComboBox
    Private WithEvents cbDateStamp As System.Windows.Forms.ComboBox
    Private WithEvents cbNext As System.Windows.Forms.ComboBox
    Private WithEvents cbESC As System.Windows.Forms.ComboBox
    Private WithEvents cbNext7 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext6 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext5 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext4 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext3 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext2 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext1 As System.Windows.Forms.ComboBox
    Private WithEvents tbItem7 As System.Windows.Forms.TextBox
    Private WithEvents tbItem6 As System.Windows.Forms.TextBox
    Private WithEvents tbItem5 As System.Windows.Forms.TextBox
    Private WithEvents cbNext10 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext9 As System.Windows.Forms.ComboBox
    Private WithEvents cbNext8 As System.Windows.Forms.ComboBox
    Private WithEvents tbItem10 As System.Windows.Forms.TextBox
    Private WithEvents tbItem9 As System.Windows.Forms.TextBox
    Private WithEvents tbItem8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Writes the whole menu page into dMenu(CurrentMenu) and reads nothing back, so CurrentMenu
    ''' must still point at the menu whose values the controls show, or another menu's entry is
    ''' overwritten.
    ''' </summary>
    Private Sub SaveCurrentMenu()
        ' Entries 0 to 10 are stored as they are, and from entry 11 on the index is shifted by 118,
        ' so entry 11 (Form1) is stored as 129, as in the item lists. No selection stores -1.
        dMenu(CurrentMenu).Esc = IIf(cbMenuESC.SelectedIndex > 10, cbMenuESC.SelectedIndex + 118, cbMenuESC.SelectedIndex)

        ' The caption is stored exactly as typed, and an empty box stores an empty string.
        dMenu(CurrentMenu).Caption = tbCaption.Text

        ' This line assigns rather than ORs into the old value, so any bit set in Data earlier is
        ' cleared first. Only bits 1, 2 and 4 are then set; for example, with bPass and bSaveSel
        ' checked and bSaveCap clear, Data becomes 1 Or 4 = 5.
        dMenu(CurrentMenu).Data = 0 Or IIf(bPass.Checked, 1, 0)
        dMenu(CurrentMenu).Data = dMenu(CurrentMenu).Data Or IIf(bSaveCap.Checked, 2, 0)
        dMenu(CurrentMenu).Data = dMenu(CurrentMenu).Data Or IIf(bSaveSel.Checked, 4, 0)

        dMenu(CurrentMenu).Item(0) = tbItem1.Text
        ' The item lists keep entries 0 to 10 as they are and shift later ones by 118, so entry 11
        ' is stored as 129. No selection stores -1.
        dMenu(CurrentMenu).NextItem(0) = IIf(cbNext1.SelectedIndex > 10, cbNext1.SelectedIndex + 118, cbNext1.SelectedIndex)
        ' The pattern repeats for all ten rows: box or list number n goes to slot n - 1, so
        ' tbItem10 and cbNext10 fill slot 9.
        dMenu(CurrentMenu).Item(1) = tbItem2.Text
        dMenu(CurrentMenu).NextItem(1) = IIf(cbNext2.SelectedIndex > 10, cbNext2.SelectedIndex + 118, cbNext2.SelectedIndex)
        dMenu(CurrentMenu).Item(2) = tbItem3.Text
        dMenu(CurrentMenu).NextItem(2) = IIf(cbNext3.SelectedIndex > 10, cbNext3.SelectedIndex + 118, cbNext3.SelectedIndex)
        dMenu(CurrentMenu).Item(3) = tbItem4.Text
        dMenu(CurrentMenu).NextItem(3) = IIf(cbNext4.SelectedIndex > 10, cbNext4.SelectedIndex + 118, cbNext4.SelectedIndex)

        dMenu(CurrentMenu).Item(4) = tbItem5.Text
        dMenu(CurrentMenu).NextItem(4) = IIf(cbNext5.SelectedIndex > 10, cbNext5.SelectedIndex + 118, cbNext5.SelectedIndex)
        dMenu(CurrentMenu).Item(5) = tbItem6.Text
        dMenu(CurrentMenu).NextItem(5) = IIf(cbNext6.SelectedIndex > 10, cbNext6.SelectedIndex + 118, cbNext6.SelectedIndex)
        dMenu(CurrentMenu).Item(6) = tbItem7.Text
        dMenu(CurrentMenu).NextItem(6) = IIf(cbNext7.SelectedIndex > 10, cbNext7.SelectedIndex + 118, cbNext7.SelectedIndex)
        dMenu(CurrentMenu).Item(7) = tbItem8.Text
        dMenu(CurrentMenu).NextItem(7) = IIf(cbNext8.SelectedIndex > 10, cbNext8.SelectedIndex + 118, cbNext8.SelectedIndex)

        dMenu(CurrentMenu).Item(8) = tbItem9.Text
        dMenu(CurrentMenu).NextItem(8) = IIf(cbNext9.SelectedIndex > 10, cbNext9.SelectedIndex + 118, cbNext9.SelectedIndex)
        dMenu(CurrentMenu).Item(9) = tbItem10.Text
        dMenu(CurrentMenu).NextItem(9) = IIf(cbNext10.SelectedIndex > 10, cbNext10.SelectedIndex + 118, cbNext10.SelectedIndex)

    End Sub
    ''' <summary>
    ''' Writes the form page into dForm(CurrentForm) in the same way, so CurrentForm must still name
    ''' the form that the controls show.
    ''' </summary>
    Private Sub SaveCurrentForm()
        ' The mapping matches the menu lists, with only the operands swapped: index 12 is stored
        ' as 130, index 10 stays 10, and -1 stays -1.
        dForm(CurrentForm).Esc = IIf(cbESC.SelectedIndex > 10, 118 + cbESC.SelectedIndex, cbESC.SelectedIndex)
        dForm(CurrentForm).NextItem = IIf(cbNext.SelectedIndex > 10, 118 + cbNext.SelectedIndex, cbNext.SelectedIndex)
        ' The stamp and record choices keep the raw list index with no shift, so no selection
        ' stores -1.
        dForm(CurrentForm).DateStamp = cbDateStamp.SelectedIndex
        dForm(CurrentForm).TimeStamp = cbTimeStamp.SelectedIndex
        dForm(CurrentForm).Record = cbRecord.SelectedIndex


        ' The eight field rows map control n to slot n - 1. Type, prompt and source are taken as
        ' they stand, with no shift applied to the type or source index.
        dForm(CurrentForm).DataType(0) = DataType1.SelectedIndex
        dForm(CurrentForm).DataType(1) = DataType2.SelectedIndex
        dForm(CurrentForm).DataType(2) = DataType3.SelectedIndex
        dForm(CurrentForm).DataType(3) = DataType4.SelectedIndex
        dForm(CurrentForm).DataType(4) = DataType5.SelectedIndex
        dForm(CurrentForm).DataType(5) = DataType6.SelectedIndex
        dForm(CurrentForm).DataType(6) = DataType7.SelectedIndex
        dForm(CurrentForm).DataType(7) = DataType8.SelectedIndex

        dForm(CurrentForm).Prompt(0) = Prompt1.Text
        dForm(CurrentForm).Prompt(1) = Prompt2.Text
        dForm(CurrentForm).Prompt(2) = Prompt3.Text
        dForm(CurrentForm).Prompt(3) = Prompt4.Text
        dForm(CurrentForm).Prompt(4) = Prompt5.Text
        dForm(CurrentForm).Prompt(5) = Prompt6.Text
        dForm(CurrentForm).Prompt(6) = Prompt7.Text
        dForm(CurrentForm).Prompt(7) = Prompt8.Text

        dForm(CurrentForm).InputSource(0) = DataSource1.SelectedIndex
        dForm(CurrentForm).InputSource(1) = DataSource2.SelectedIndex
        dForm(CurrentForm).InputSource(2) = DataSource3.SelectedIndex
        dForm(CurrentForm).InputSource(3) = DataSource4.SelectedIndex
        dForm(CurrentForm).InputSource(4) = DataSource5.SelectedIndex
        dForm(CurrentForm).InputSource(5) = DataSource6.SelectedIndex
        dForm(CurrentForm).InputSource(6) = DataSource7.SelectedIndex
        dForm(CurrentForm).InputSource(7) = DataSource8.SelectedIndex

        ' Empty text gives 0. Otherwise Val reads only the leading number, so "12ab" gives 12 and
        ' "abc" gives 0. ByteOf keeps a number within 0 to 255, so "-5" gives 0, and rounds half to
        ' even, so "2.5" gives 2.
        dForm(CurrentForm).MaxLength(0) = IIf(MaxLength1.Text = "", 0, ByteOf(MaxLength1.Text))
        dForm(CurrentForm).MaxLength(1) = IIf(MaxLength2.Text = "", 0, ByteOf(MaxLength2.Text))
        dForm(CurrentForm).MaxLength(2) = IIf(MaxLength3.Text = "", 0, ByteOf(MaxLength3.Text))
        dForm(CurrentForm).MaxLength(3) = IIf(MaxLength4.Text = "", 0, ByteOf(MaxLength4.Text))
        dForm(CurrentForm).MaxLength(4) = IIf(MaxLength5.Text = "", 0, ByteOf(MaxLength5.Text))
        dForm(CurrentForm).MaxLength(5) = IIf(MaxLength6.Text = "", 0, ByteOf(MaxLength6.Text))
        dForm(CurrentForm).MaxLength(6) = IIf(MaxLength7.Text = "", 0, ByteOf(MaxLength7.Text))
        dForm(CurrentForm).MaxLength(7) = IIf(MaxLength8.Text = "", 0, ByteOf(MaxLength8.Text))

        ' These boxes have no clamp like the one on MaxLength, so a typed value such as 300 is
        ' stored as 255 and -1 as 0.
        dForm(CurrentForm).MinLength(0) = IIf(MinLength1.Text = "", 0, ByteOf(MinLength1.Text))
        dForm(CurrentForm).MinLength(1) = IIf(MinLength2.Text = "", 0, ByteOf(MinLength2.Text))
        dForm(CurrentForm).MinLength(2) = IIf(MinLength3.Text = "", 0, ByteOf(MinLength3.Text))
        dForm(CurrentForm).MinLength(3) = IIf(MinLength4.Text = "", 0, ByteOf(MinLength4.Text))
        dForm(CurrentForm).MinLength(4) = IIf(MinLength5.Text = "", 0, ByteOf(MinLength5.Text))
        dForm(CurrentForm).MinLength(5) = IIf(MinLength6.Text = "", 0, ByteOf(MinLength6.Text))
        dForm(CurrentForm).MinLength(6) = IIf(MinLength7.Text = "", 0, ByteOf(MinLength7.Text))
        dForm(CurrentForm).MinLength(7) = IIf(MinLength8.Text = "", 0, ByteOf(MinLength8.Text))
    End Sub

    ''' <summary>
    ''' MyTab still holds the tab being left, so its page is saved before MyTab is updated. Swapping
    ''' these steps would save the newly shown tab instead. Tab 0 is the form page, tab 1 is the
    ''' menu page, and any other tab saves nothing. While Load fills the controls (mFirstForm and
    ''' mFirst raised) nothing is saved either.
    ''' </summary>
    Private Sub tbcAPTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbcAPTemplate.SelectedIndexChanged
        ' Only the page being left is saved. MyTab can equal only one of 0 or 1, so at most one
        ' save method runs for each tab change.
        If MyTab = 0 And Not mFirstForm Then
            SaveCurrentForm()
        End If
        If MyTab = 1 And Not mFirst Then
            SaveCurrentMenu()
        End If
        MyTab = tbcAPTemplate.SelectedIndex
    End Sub

    ''' <summary>
    ''' Puts dMenu, dForm, StartFrom, both delimiters and M back to the b-prefixed values and N. Any
    ''' change made through the save methods since those values were set is lost.
    ''' </summary>
    Private Sub RestoreVal()
        ' Only entries 0 to 9 are restored. Any entry of dMenu or dForm past 9 keeps its current
        ' value.
        For i As Integer = 0 To 9
            dMenu(i) = bMenu(i)
            dForm(i) = bForm(i)
        Next i
        StartFrom = bStartFrom
        Delimiter1 = bDelimiter1
        Delimiter2 = bDelimiter2

        ' All 128 entries of M, indices 0 to 127, are replaced from N.
        For i As Integer = 0 To 127
            M(i) = N(i)
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all eight boxes and checks every box each time, whichever box raised the
    ''' event. Setting a box to "50" raises TextChanged again, but on that second pass no box is
    ''' above 50, so the handler stops.
    ''' </summary>
    Private Sub MaxLength1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxLength1.TextChanged, MaxLength2.TextChanged, MaxLength3.TextChanged, MaxLength4.TextChanged, MaxLength5.TextChanged, MaxLength6.TextChanged, MaxLength7.TextChanged, MaxLength8.TextChanged
        ' Val reads the leading number, so "60" or "60abc" becomes "50", and "50.5" also does
        ' because it is above 50. An empty box gives 0 and is left alone, and negative values are
        ' not changed here.
        If Val(MaxLength1.Text) > 50 Then
            MaxLength1.Text = "50"
        End If
        If Val(MaxLength2.Text) > 50 Then
            MaxLength2.Text = "50"
        End If
        If Val(MaxLength3.Text) > 50 Then
            MaxLength3.Text = "50"
        End If
        If Val(MaxLength4.Text) > 50 Then
            MaxLength4.Text = "50"
        End If
        If Val(MaxLength5.Text) > 50 Then
            MaxLength5.Text = "50"
        End If
        If Val(MaxLength6.Text) > 50 Then
            MaxLength6.Text = "50"
        End If
        If Val(MaxLength7.Text) > 50 Then
            MaxLength7.Text = "50"
        End If
        If Val(MaxLength8.Text) > 50 Then
            MaxLength8.Text = "50"
        End If
    End Sub
End Class
