''' <summary>
''' The template editor as the main window opens it (New, Open, Edit) and the template commands
''' Save and Save As, driven through the editor's fields.
''' </summary>
Public Class EditorTests
    Inherits ProgramWindow

    ''' <summary>
    ''' Every target list holds Main, Menu1..Menu10, Form1..Form10; Form1 is stored as 129. A
    ''' target saved from a list comes back as the same entry when the menu or form is redrawn.
    ''' </summary>
    <Fact>
    Public Sub TargetsComeBackAsTheEntryTheyWereSavedFrom()
        Dim Shown As New List(Of Integer)
        Assert.True(SetDefaultVal())
        mModified = True
        Using New Modal(Sub(E)
                            ' The target lists run Main = 0, Menu1..Menu10 = 1..10, Form1..Form10
                            ' = 11..20, so index 10 is Menu10, 11 is Form1 and 20 is Form10.
                            Part(Of ComboBox)(E, "cbMenuESC").SelectedIndex = 10
                            Part(Of ComboBox)(E, "cbNext1").SelectedIndex = 11
                            Part(Of ComboBox)(E, "cbNext2").SelectedIndex = 20
                            ' Moving to another menu and back redraws menu 0 from the stored
                            ' values, so Shown reads what was stored and not what was typed.
                            Part(Of ComboBox)(E, "cbMenuName").SelectedIndex = 1
                            Part(Of ComboBox)(E, "cbMenuName").SelectedIndex = 0
                            Part(Of ComboBox)(E, "cbESC").SelectedIndex = 10
                            Part(Of ComboBox)(E, "cbNext").SelectedIndex = 20
                            ' The same redraw for form 0, through the form selector.
                            Part(Of ComboBox)(E, "cbName").SelectedIndex = 1
                            Part(Of ComboBox)(E, "cbName").SelectedIndex = 0
                            For Each Name In {"cbMenuESC", "cbNext1", "cbNext2", "cbESC", "cbNext"}
                                Shown.Add(Part(Of ComboBox)(E, Name).SelectedIndex)
                            Next
                            Modal.Press(E, "OK")
                        End Sub)
            Command("editToolStripMenuItem")
        End Using
        Assert.Equal({10, 11, 20, 10, 20}, Shown)
        ' Menus are stored as their number and forms as 128 plus their number: Menu10 is 10, Form1
        ' is 129 and Form10 is 138.
        Assert.Equal(New Byte() {10, 129, 138, 10, 138}, {dMenu(0).Esc, dMenu(0).NextItem(0), dMenu(0).NextItem(1), dForm(0).Esc, dForm(0).NextItem})
    End Sub

    <Fact>
    Public Sub NewOpensTheDefaultTemplateAndOkKeepsTheEdits()
        Dim Seen As String = Nothing
        FillTemplate()
        ' With the filled template not marked as modified, New shows no save question; the only
        ' message is the editor's "OK".
        mModified = False
        Using Boxes As New Modal(Sub(E)
                                     ' The defaults come out as Form1, 44 (the ASCII code of a
                                     ' comma), 1 delimiter, a maximum length of 50 and target
                                     ' index 11, which is Form1.
                                     Seen = Part(Of ComboBox)(E, "cbStartFrom").Text & "|" & Part(Of TextBox)(E, "tbV1").Text & "|" & Part(Of ComboBox)(E, "cbDelimiter").Text & "|" & Part(Of TextBox)(E, "MaxLength1").Text & "|" & Part(Of ComboBox)(E, "cbNext").SelectedIndex
                                     Part(Of ComboBox)(E, "DataType1").SelectedIndex = 1
                                     Part(Of TextBox)(E, "Prompt1").Text = "Item No"
                                     ' 75 is over the limit; it is stored as 50, as the assert on
                                     ' MaxLength shows.
                                     Part(Of TextBox)(E, "MaxLength1").Text = "75"
                                     Part(Of TextBox)(E, "MinLength1").Text = "3"
                                     Part(Of TextBox)(E, "tbCaption").Text = "Stock"
                                     Part(Of TextBox)(E, "tbItem1").Text = "Count"
                                     Part(Of ComboBox)(E, "cbNext1").SelectedIndex = 11
                                     Part(Of CheckBox)(E, "bSaveSel").Checked = True
                                     Part(Of ComboBox)(E, "cbStartFrom").Text = "Menu1"
                                     ' With two delimiters the second character ";" is stored as
                                     ' &H3B, while the first keeps its default comma, &H2C.
                                     Part(Of ComboBox)(E, "cbDelimiter").Text = "2"
                                     Part(Of TextBox)(E, "tbC2").Text = ";"
                                     Modal.Press(E, "OK")
                                 End Sub)
            Command("newToolStripMenuItem")
            Assert.Equal({"OK"}, Boxes.Messages)
        End Using
        Assert.Equal("Form1|44|1|50|11", Seen)
        Assert.True(mModified)
        Assert.Equal(New Object() {CByte(1), "Item No", CByte(50), CByte(3)}, {dForm(0).DataType(0), dForm(0).Prompt(0), dForm(0).MaxLength(0), dForm(0).MinLength(0)})
        Assert.Equal(New Object() {"Stock", "Count", CByte(129), CByte(5)}, {dMenu(0).Caption, dMenu(0).Item(0), dMenu(0).NextItem(0), dMenu(0).Data})
        ' Menu1 as the start form is stored as 1.
        Assert.Equal(New Byte() {1, &H2C, &H3B}, {StartFrom, Delimiter1, Delimiter2})
    End Sub

    ''' <summary>
    ''' The editor opened again shows the template it opens, not the page it was closed on.
    ''' </summary>
    <Fact>
    Public Sub NewAfterAnEditShowsTheDefaultTemplate()
        Dim Shown As New List(Of String)
        mModified = False
        Using New Modal(Sub(F)
                            Shown.Add(Part(Of TextBox)(F, "tbCaption").Text)
                            ' The editor is left on page 1 with a changed caption, so the second
                            ' New must reopen on a blank default template.
                            Part(Of TabControl)(F, "tbcAPTemplate").SelectedIndex = 1
                            Part(Of TextBox)(F, "tbCaption").Text = "STOCK COUNT"
                            Modal.Press(F, "OK")
                        End Sub, "No")
            Command("newToolStripMenuItem")
            ' The first New left the template modified, so the second raises a save question,
            ' which Modal answers with "No".
            Command("newToolStripMenuItem")
        End Using
        Assert.Equal({"", ""}, Shown)
    End Sub

    ''' <summary>
    ''' Save writes to the file of the last good save, also after a Save As that failed.
    ''' </summary>
    <Fact>
    Public Sub SaveKeepsItsFileAfterAFailedSaveAs()
        Dim File As String = Scratch(".bcp")
        ' The second name is one that fails to save. The queue holds only two names, so a Save
        ' that opened a file dialog would find it empty.
        Dim Names As New Queue(Of String)({File, IO.Path.Combine(Scratch(""), "missing.bcp")})
        Assert.True(SetDefaultVal())
        ' Clearing WrFile makes sure no earlier file name is carried into the test.
        WrFile = ""
        Using Boxes As New Modal(Sub(F) Modal.Choose(Names.Dequeue())(F))
            Command("saveAsToolStripMenuItem")
            Command("saveAsToolStripMenuItem")
            Command("saveToolStripMenuItem")
            ' After the file is deleted, the last Save must write it again, which shows Save still
            ' targets the first file.
            IO.File.Delete(File)
            Command("saveToolStripMenuItem")
            Assert.Equal({"O.K.", "Data not saved !", "O.K.", "O.K."}, Boxes.Messages)
        End Using
        Assert.True(IO.File.Exists(File))
    End Sub

    ''' <summary>
    ''' Save As writes a .bcp, Open reads it back into the editor, and Save writes to the same file.
    ''' </summary>
    <Fact>
    Public Sub SaveAsOpenAndSaveKeepTheTemplateInItsFile()
        Dim File As String = Scratch(".bcp")
        Dim Shown As String = Nothing
        Assert.True(SetDefaultVal())
        ' 131 is Form3 (128 + 3), which the editor shows as "Form3" in the third item's target.
        dMenu(1).Caption = "Orders" : dMenu(1).Item(2) = "Ship" : dMenu(1).NextItem(2) = 131
        dForm(2).DataType(3) = 2 : dForm(2).Prompt(3) = "Qty" : dForm(2).MaxLength(3) = 12 : dForm(2).Suffix(3) = "pcs"
        StartFrom = 1
        mModified = True
        ' Clearing WrFile makes the Save As below the file Save must go back to.
        WrFile = ""
        Using Boxes As New Modal(Sub(F)
                                     If TypeOf F IsNot frmMenuForm Then Modal.Choose(File)(F) : Return
                                     ' Menu2 and Form3 are selected so the editor shows dMenu(1)
                                     ' and dForm(2); tbItem3, cbNext3, Prompt4 and MaxLength4 are
                                     ' the third item and the fourth line.
                                     Part(Of ComboBox)(F, "cbMenuName").SelectedIndex = 1
                                     Part(Of ComboBox)(F, "cbName").SelectedIndex = 2
                                     Shown = Part(Of TextBox)(F, "tbCaption").Text & "|" & Part(Of TextBox)(F, "tbItem3").Text & "|" & Part(Of ComboBox)(F, "cbNext3").Text & "|" & Part(Of TextBox)(F, "Prompt4").Text & "|" & Part(Of TextBox)(F, "MaxLength4").Text & "|" & Part(Of ComboBox)(F, "cbStartFrom").Text
                                     ' Cancel leaves the values untouched; the save question the
                                     ' command raises is answered "No".
                                     Modal.Press(F, "Cancel")
                                 End Sub, "No")
            Command("saveAsToolStripMenuItem")
            ' The values are reset first, so whatever the editor shows after Open must come from
            ' the file.
            Assert.True(SetDefaultVal())
            Command("openToolStripMenuItem")
            ' A change made after Open is written by Save into the opened file, as the reload
            ' below shows.
            dMenu(1).Caption = "Returns"
            Command("saveToolStripMenuItem")
            Assert.Equal({"O.K.", "Do you want to save your setting ?(Y/N)", "O.K."}, Boxes.Messages)
        End Using
        Assert.Equal("Orders|Ship|Form3|Qty|12|Menu1", Shown)
        Assert.Equal(File, WrFile)
        Assert.True(SetDefaultVal())
        ' The reload checks both the change and the values Save kept from the Save As.
        Assert.True(LoadVal(File))
        Assert.Equal(New Object() {"Returns", CByte(131), "pcs", CByte(1)}, {dMenu(1).Caption, dMenu(1).NextItem(2), dForm(2).Suffix(3), StartFrom})
    End Sub

    ''' <summary>
    ''' Edit needs an open template. A failed OK has already set the start form, some option bits
    ''' and the menu and form; Cancel's No puts them back and the template stays open; Yes keeps
    ''' the edits.
    ''' </summary>
    <Fact>
    Public Sub EditReopensTheTemplateAndCancelPutsItBack()
        Dim Block() As Byte
        Assert.True(SetDefaultVal())
        ' M is copied here so that later changes to it cannot alter the snapshot.
        Block = M.ToArray()
        ' With the template not marked modified, Edit refuses to open and shows the first message.
        mModified = False
        Using Boxes As New Modal(Sub(F)
                                     Part(Of TextBox)(F, "tbCaption").Text = "Dropped"
                                     Part(Of TextBox)(F, "Prompt1").Text = "Dropped"
                                     Part(Of ComboBox)(F, "cbStartFrom").Text = "Menu1"
                                     ' CheckBox20 controls bit &H1 of M(5), so the check that M
                                     ' equals Block shows this flip was undone.
                                     Part(Of CheckBox)(F, "CheckBox20").Checked = Not Part(Of CheckBox)(F, "CheckBox20").Checked
                                     ' A three-character barcode fails OK with the four-character
                                     ' message, after OK has already written some of the edits.
                                     Part(Of TextBox)(F, "TextBox1").Text = "123"
                                     Modal.Press(F, "OK")
                                     ' Cancel asks whether to save; answering "No" restores
                                     ' StartFrom, M, the caption and the prompt.
                                     Modal.Press(F, "Cancel")
                                 End Sub, "No")
            Command("editToolStripMenuItem")
            mModified = True
            Command("editToolStripMenuItem")
            Assert.Equal({"Please open an application template.", "Barcode length must four characters.", "Do you want to save your setting ?(Y/N)"}, Boxes.Messages)
        End Using
        Assert.Equal(&H81, StartFrom)
        Assert.Equal(Block, M)
        Assert.Equal({"", ""}, {dMenu(0).Caption, dForm(0).Prompt(0)})
        Using New Modal(Sub(F)
                            ' This time Cancel keeps the change: Menu1 as the start form ends up
                            ' stored as 1.
                            Part(Of ComboBox)(F, "cbStartFrom").Text = "Menu1"
                            Modal.Press(F, "Cancel")
                        End Sub)
            Command("editToolStripMenuItem")
        End Using
        Assert.Equal(1, StartFrom)
    End Sub

    ''' <summary>
    ''' Checkbox, byte of M, bit, and 1 where a checked box clears the bit.
    ''' </summary>
    Private Shared ReadOnly Options(,) As Integer = {{15, 5, &H80, 0}, {16, 5, &H40, 0}, {17, 5, &H4, 0}, {18, 5, &H8, 0}, {19, 5, &H2, 0}, {20, 5, &H1, 0}, {21, 2, &H1, 0}, {22, 7, &H1, 0}, {23, 7, &H2, 0}, {24, 2, &H2, 0}, {25, 11, &H1, 0}, {26, 30, &H10, 1}, {27, 3, &H2, 0}, {28, 30, &H4, 0}, {29, 6, &H2, 0}, {30, 3, &H8, 0}, {31, 28, &H8, 1}, {32, 3, &H4, 0}, {33, 28, &H2, 0}, {34, 3, &H10, 0}, {36, 2, &H10, 0}, {38, 12, &H4, 0}, {39, 12, &H1, 1}, {40, 30, &H2, 1}, {42, 12, &H2, 1}, {44, 12, &H10, 1}, {45, 12, &H20, 0}, {47, 12, &H8, 0}, {49, 12, &H40, 1}, {50, 12, &H80, 0}, {52, 2, &H40, 0}, {53, 13, &H1, 1}, {54, 13, &H2, 0}, {56, 13, &H4, 0}, {57, 2, &H80, 0}, {74, 32, &H20, 0}, {75, 32, &H40, 0}, {76, 32, &H80, 0}, {77, 4, &H4, 0}, {78, 7, &H8, 0}, {79, 7, &H10, 0}, {80, 2, &H4, 0}, {81, 7, &H40, 0}, {82, 7, &H80, 0}, {83, 2, &H8, 0}, {84, 8, &H2, 0}, {85, 8, &H4, 0}, {86, 3, &H20, 0}, {87, 32, &H1, 0}}

    ''' <summary>
    ''' OK without a change keeps Default.mag's block; each option turned over flips its bit, and the
    ''' editor shows it turned over when it opens again. EAN-13 and UPC-A share one Enable bit, set
    ''' while either is checked.
    ''' </summary>
    <Fact>
    Public Sub BarcodeOptionsSetAndReadBackTheirBits()
        Dim Before(), Saved() As Byte
        Dim Reopened As New List(Of Boolean)
        Dim Turn As Boolean = False
        Assert.True(SetDefaultVal())
        Before = M.ToArray()
        mModified = True
        Using New Modal(Sub(F)
                            ' Each box's state is recorded, and it is turned over only while Turn
                            ' is set, so one handler serves all three opens.
                            For I As Integer = 0 To Options.GetUpperBound(0)
                                Dim Choice = Part(Of CheckBox)(F, "CheckBox" & Options(I, 0))
                                Reopened.Add(Choice.Checked)
                                If Turn Then Choice.Checked = Not Choice.Checked
                            Next
                            Modal.Press(F, "OK")
                        End Sub)
            ' The first open changes nothing, so OK must leave M byte for byte as SetDefaultVal
            ' loaded it.
            Command("editToolStripMenuItem")
            Assert.Equal(Before, M)
            Turn = True
            Command("editToolStripMenuItem")
            Saved = M.ToArray()
            Turn = False
            ' The list is emptied before the third open so that Reopened(I) lines up with Options
            ' row I.
            Reopened.Clear()
            Command("editToolStripMenuItem")
        End Using
        For I As Integer = 0 To Options.GetUpperBound(0)
            Dim Index As Integer = Options(I, 1)
            Dim Bit As Integer = Options(I, 2)
            ' The saved bit must be the old bit inverted; for CheckBox15 that is bit &H80 of M(5),
            ' (Before(5) Xor &H80) And &H80.
            Assert.Equal((Before(Index) Xor Bit) And Bit, Saved(Index) And Bit)
            ' A box shows checked when its bit is set, except in rows marked 1, such as CheckBox26
            ' on bit &H10 of M(30), where checked means the bit is clear.
            Assert.Equal(((Saved(Index) And Bit) <> 0) Xor (Options(I, 3) = 1), Reopened(I))
        Next
        Assert.Equal(Saved, M)
        Using New Modal(Sub(F)
                            Part(Of CheckBox)(F, "CheckBox43").Checked = True
                            Part(Of CheckBox)(F, "CheckBox48").Checked = False
                            Modal.Press(F, "OK")
                        End Sub)
            Command("editToolStripMenuItem")
        End Using
        ' With one of the two boxes checked and the other cleared, bit &H20 of M(2) is still set.
        Assert.Equal(&H20, M(2) And &H20)
    End Sub

    ''' <summary>
    ''' EAN-8's Enable 1 and the user-defined code lengths come back selected, with the code boxes of
    ''' the chosen lengths open, and OK keeps them.
    ''' </summary>
    <Fact>
    Public Sub StoredRadioChoicesComeBackAndStay()
        Dim Shown As New List(Of Boolean)
        Assert.True(SetDefaultVal())
        ' These bits select the stored radio choices; once the editor opens, radio buttons 23, 2,
        ' 3, 5 and 7 must show as checked.
        M(11) = M(11) Or 2 : M(13) = M(13) Or 8 : M(7) = M(7) Or &H24 : M(8) = M(8) Or 9
        Dim Block() As Byte = M.ToArray()
        mModified = True
        Using New Modal(Sub(F)
                            For Each Radio In {23, 2, 3, 5, 7}
                                Shown.Add(Part(Of RadioButton)(F, "RadioButton" & Radio).Checked)
                            Next
                            ' Boxes 2, 3, 5 and 7 are expected open and 1, 4, 6 and 8 closed,
                            ' which matches the checked radio buttons 2, 3, 5 and 7.
                            For Box As Integer = 1 To 8
                                Shown.Add(Part(Of TextBox)(F, "TextBox" & Box).Enabled)
                            Next
                            Modal.Press(F, "OK")
                        End Sub)
            Command("editToolStripMenuItem")
        End Using
        Assert.Equal({True, True, True, True, True, False, True, True, False, True, False, True, False}, Shown)
        ' OK on an unchanged editor keeps all the radio bits set above.
        Assert.Equal(Block, M)
    End Sub

    ''' <summary>
    ''' Each Enable box enables the options of its page; each pair of radio buttons enables its code
    ''' box and keypad; the keypad fills a code; code IDs may not repeat; the codes must have four
    ''' and six characters.
    ''' </summary>
    <Fact>
    Public Sub BarcodePagesCodesAndTheirChecks()
        ' The three keypad entries are used in order: "12AB" for the first code, then "4" for each
        ' of two code IDs.
        Dim Typed As New Queue(Of String)({"12AB", "4", "4"})
        Dim Enabled As New List(Of String)
        Assert.True(SetDefaultVal())
        mModified = True
        Using Boxes As New Modal(Sub(F)
                                     If TypeOf F Is sfrmPad Then
                                         ' Each character is typed by clicking the keypad button
                                         ' named "BT" plus that character, then Enter closes the
                                         ' pad.
                                         For Each Digit As Char In Typed.Dequeue()
                                             Part(Of Button)(F, "BT" & Digit).PerformClick()
                                         Next
                                         Part(Of Button)(F, "BTEnter").PerformClick()
                                         Return
                                     End If
                                     ' The first number of each group is the page's Enable box and
                                     ' the rest are its options; clearing it must disable them all
                                     ' ("00", "000") and checking it enable them ("11", "111").
                                     For Each Page In {"24 23 22", "76 75 74 87", "80 79 78 77", "83 82 81", "86 85 84"}
                                         Dim Names() As String = Page.Split(" "c)
                                         For Each Ticked As Boolean In {False, True}
                                             Part(Of CheckBox)(F, "CheckBox" & Names(0)).Checked = Ticked
                                             Enabled.Add(String.Join("", Names.Skip(1).Select(Function(B) IIf(Part(Of CheckBox)(F, "CheckBox" & B).Enabled, "1", "0"))))
                                         Next
                                     Next
                                     ' Each group is two radio buttons, their two code boxes and
                                     ' their two keypad buttons; clicking the first must open only
                                     ' the first box and button ("10"), and the second only the
                                     ' other ("01").
                                     For Each Pair In {"1 2 37 38", "3 4 39 40", "7 8 60 61"}
                                         Dim N() As String = Pair.Split(" "c)
                                         For Each Radio In {N(0), N(1)}
                                             Raise(Part(Of RadioButton)(F, "RadioButton" & Radio), "OnClick", EventArgs.Empty)
                                             Enabled.Add(IIf(Part(Of TextBox)(F, "TextBox" & N(0)).Enabled And Part(Of Button)(F, "Button" & N(2)).Enabled, "1", "0") & IIf(Part(Of TextBox)(F, "TextBox" & N(1)).Enabled And Part(Of Button)(F, "Button" & N(3)).Enabled, "1", "0"))
                                         Next
                                     Next
                                     ' The keypad entry "12AB" is stored as the bytes &H12 &HAB in
                                     ' M(19) and M(20), as the assert on M shows.
                                     Raise(Part(Of Button)(F, "Button40"), "OnClick", EventArgs.Empty)
                                     Part(Of CheckBox)(F, "CheckBox73").Checked = True
                                     Part(Of CheckBox)(F, "CheckBox72").Checked = True
                                     Raise(Part(Of Button)(F, "Button45"), "OnClick", EventArgs.Empty)
                                     ' The second code ID repeats the first "4", so it is refused
                                     ' with the duplicate message and TextBox10 stays empty.
                                     Raise(Part(Of Button)(F, "Button46"), "OnClick", EventArgs.Empty)
                                     Enabled.Add(Part(Of TextBox)(F, "TextBox9").Text & "|" & Part(Of TextBox)(F, "TextBox10").Text)
                                     ' Five characters fail the six-character check, and the
                                     ' editor is left on the tbMatrix2of5 page.
                                     Part(Of TextBox)(F, "TextBox5").Text = "12345"
                                     Modal.Press(F, "OK")
                                     Enabled.Add(Part(Of TabControl)(F, "BarcodeConfig").SelectedTab.Name)
                                     Part(Of TextBox)(F, "TextBox5").Text = "123456"
                                     Modal.Press(F, "OK")
                                 End Sub)
            Command("editToolStripMenuItem")
            Assert.Equal({"Code ID may not duplicate !!", "User define length must six characters.", "OK"}, Boxes.Messages)
        End Using
        Assert.Equal({"00", "11", "000", "111", "000", "111", "00", "11", "00", "11", "10", "01", "10", "01", "10", "01", "4|", "tbMatrix2of5"}, Enabled)
        Assert.Equal(New Byte() {&H12, &HAB, 0}, M.Skip(19).Take(3).ToArray())
        Assert.Equal(4, M(67))
        Assert.Equal(0, M(64))
    End Sub

    ''' <summary>
    ''' The data type decides which fields of a line can be edited, lengths stop at 50 (and are
    ''' kept within a byte), and Properties keeps the line's options once its fixed length is given.
    ''' </summary>
    <Fact>
    Public Sub FormLinesFollowTheirDataTypeAndKeepTheirProperties()
        Dim Seen As New List(Of String)
        Assert.True(SetDefaultVal())
        mModified = True
        Using Boxes As New Modal(Sub(F)
                                     If TypeOf F Is sfrmProperties Then
                                         Seen.Add(Part(Of Label)(F, "label1").Text & " " & Part(Of Label)(F, "label2").Text)
                                         Part(Of CheckBox)(F, "cbFixdata").Checked = True
                                         ' OK with a fixed length checked and no length given
                                         ' draws "Fix data length must > 0" and keeps the dialog
                                         ' open.
                                         Part(Of Button)(F, "button1").PerformClick()
                                         Part(Of TextBox)(F, "tbFixDataLength").Text = "8"
                                         Part(Of ComboBox)(F, "cbxAlign").SelectedIndex = 1
                                         Part(Of CheckBox)(F, "cbInitValue").Checked = True
                                         Part(Of TextBox)(F, "tbInitialValue").Text = "0001"
                                         Part(Of CheckBox)(F, "cbAddPrefix").Checked = True
                                         Part(Of TextBox)(F, "tbPrefix").Text = "P-"
                                         ' A start position of -1 is stored as 0, as the last
                                         ' assert shows.
                                         Part(Of TextBox)(F, "tbStartPos").Text = "-1"
                                         Part(Of Button)(F, "button1").PerformClick()
                                         Return
                                     End If
                                     Dim Fields() As String = {"Prompt2", "DataSource2", "MaxLength2", "MinLength2", "Property2"}
                                     ' For data types 0, 4, 3 and 1 the prompt, source, maximum,
                                     ' minimum and Properties fields must be enabled as 00000,
                                     ' 10000, 10001 and 11111, with the maximum left at 50.
                                     For Each Kind In {0, 4, 3, 1}
                                         Part(Of ComboBox)(F, "DataType2").SelectedIndex = Kind
                                         Seen.Add(String.Join("", Fields.Select(Function(B) IIf(Part(Of Control)(F, B).Enabled, "1", "0"))) & " " & Part(Of TextBox)(F, "MaxLength2").Text)
                                     Next
                                     ' 99 is cut back to 50 as soon as it is typed.
                                     Part(Of TextBox)(F, "MaxLength2").Text = "99"
                                     Seen.Add(Part(Of TextBox)(F, "MaxLength2").Text)
                                     Part(Of TextBox)(F, "MaxLength2").Text = "20"
                                     ' Out-of-range lengths are kept within a byte: 300 is stored
                                     ' as 255 and -5 as 0.
                                     Part(Of TextBox)(F, "MinLength3").Text = "300"
                                     Part(Of TextBox)(F, "MaxLength3").Text = "-5"
                                     Part(Of TabControl)(F, "tbcAPTemplate").SelectedIndex = 1
                                     Part(Of TabControl)(F, "tbcAPTemplate").SelectedIndex = 0
                                     ' Property2 opens the Properties dialog for the line at index
                                     ' 1, whose results are checked through the index-1 fields
                                     ' below.
                                     Part(Of Button)(F, "Property2").PerformClick()
                                     Modal.Press(F, "OK")
                                 End Sub)
            Command("editToolStripMenuItem")
            Assert.Equal({"Fix data length must > 0", "OK"}, Boxes.Messages)
        End Using
        Assert.Equal({"00000 50", "10000 50", "10001 50", "11111 50", "50", "Form #1 Line #2"}, Seen)
        With dForm(0)
            ' Align index 1 is stored as 2, and the two-character prefix "P-" gives a PrefixLength
            ' of 2.
            Assert.Equal(New Object() {CByte(1), CByte(20), CByte(8), CByte(2), CByte(1), "0001", CByte(1), "P-", CByte(2)}, {.DataType(1), .MaxLength(1), .FixDataLength(1), .Align(1), .InitValue(1), .InitialValue(1), .AddPrefix(1), .Prefix(1), .PrefixLength(1)})
            Assert.Equal(New Byte() {255, 0, 0}, {.MinLength(2), .MaxLength(2), .BarcodeStartPosition(1)})
        End With
    End Sub

    ''' <summary>
    ''' Delimiter value and character boxes follow each other, and OK refuses a blank delimiter or
    ''' start form.
    ''' </summary>
    <Fact>
    Public Sub StartupDelimitersAndTheirChecks()
        Dim Seen As New List(Of String)
        Assert.True(SetDefaultVal())
        mModified = True
        Using Boxes As New Modal(Sub(F)
                                     Part(Of ComboBox)(F, "cbDelimiter").Text = "2"
                                     ' Value and character boxes follow each other: 59 shows ";"
                                     ' and "A" shows 65.
                                     Part(Of TextBox)(F, "tbV2").Text = "59"
                                     Part(Of TextBox)(F, "tbC1").Text = "A"
                                     Seen.Add(Part(Of TextBox)(F, "tbC2").Text & Part(Of TextBox)(F, "tbV1").Text)
                                     Part(Of TextBox)(F, "tbV1").Text = "300"
                                     Part(Of TextBox)(F, "tbC2").Text = ""
                                     ' By this OK, the 300 typed above and the blank second
                                     ' character have drawn the first two messages.
                                     Modal.Press(F, "OK")
                                     ' With no start form selected, the next OK draws the
                                     ' start-form message.
                                     Part(Of ComboBox)(F, "cbStartFrom").SelectedIndex = -1
                                     Part(Of TextBox)(F, "tbC2").Text = "|"
                                     Modal.Press(F, "OK")
                                     ' A delimiter count of 0 empties the first value box and
                                     ' disables its character box, which is recorded as "False"
                                     ' after an empty value.
                                     Part(Of ComboBox)(F, "cbDelimiter").Text = "0"
                                     Seen.Add(Part(Of TextBox)(F, "tbV1").Text & Part(Of TextBox)(F, "tbC1").Enabled)
                                     Modal.Press(F, "OK")
                                 End Sub)
            Command("editToolStripMenuItem")
            Assert.Equal({"Value must between 0 and 255", "'Data field delimiter' can't be blank !", "'Program start from' can't be blank !", "OK"}, Boxes.Messages)
        End Using
        Assert.Equal({";65", "False"}, Seen)
        ' With the count at 0, both delimiter bytes are stored as 0.
        Assert.Equal(New Byte() {1, 0, 0}, {StartFrom, Delimiter1, Delimiter2})
    End Sub
End Class
