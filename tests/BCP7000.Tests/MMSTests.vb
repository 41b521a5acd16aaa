''' <summary>
''' The template file that module MMS writes and reads, and the defaults the program starts from.
''' </summary>
Public Class MMSTests
    <Fact>
    Public Sub SaveCurrentValThenLoadValKeepsEveryField()
        ' Scratch with no argument gives a fresh ".tmp" path in the tests' own folder.
        Dim File As String = Scratch()
        FillTemplate()
        ' Copies of the filled template, taken before the save, to compare with what LoadVal
        ' brings back.
        Dim Menus() As MenuArchive = dMenu.ToArray()
        Dim Forms() As FormArchive = dForm.ToArray()
        Dim Block() As Byte = M.ToArray()
        Assert.True(SaveCurrentVal(File))
        ' Resetting to the defaults between the save and the load means every match below must
        ' come from the file, not from values left in memory.
        Assert.True(SetDefaultVal())

        Assert.True(LoadVal(File))

        ' Ten menus and ten forms, indexes 0 to 9, the range FillTemplate fills.
        For I As Integer = 0 To 9
            For Each Field In GetType(MenuArchive).GetFields()
                Assert.Equal(Field.GetValue(Menus(I)), Field.GetValue(dMenu(I)))
            Next
            For Each Field In GetType(FormArchive).GetFields()
                Assert.Equal(Field.GetValue(Forms(I)), Field.GetValue(dForm(I)))
            Next
        Next
        Assert.Equal(Block, M)
        ' These are the values FillTemplate set, not the defaults &H81, &H2C and 0.
        Assert.Equal(New Byte() {1, &H3B, &H7C}, {StartFrom, Delimiter1, Delimiter2})
    End Sub

    <Fact>
    Public Sub DefaultMagLoadsTheDefaultTemplate()
        ' Filling first makes every default checked below differ from the value that was there
        ' before.
        FillTemplate()
        Assert.True(SetDefaultVal())
        Assert.Equal(New Byte() {&H81, &H2C, 0}, {StartFrom, Delimiter1, Delimiter2})
        Assert.Equal(129, dForm(9).NextItem)
        Assert.Equal(50, dForm(0).MaxLength(7))
        Assert.Equal("", dMenu(0).Caption)
        Assert.Equal(New Byte() {&H11, &H0, &HFF, &H3E}, M.Take(4).ToArray())
        Assert.Equal(1, M(80))
    End Sub

    <Fact>
    Public Sub LoadValOfABrokenFileKeepsTheTemplate()
        Dim File As String = Scratch()
        Assert.True(SetDefaultVal())
        ' A single cut-off line, not a whole template.
        IO.File.WriteAllText(File, "00,Main,01,")
        Assert.False(LoadVal(File))
        Assert.False(LoadVal(File & ".missing"))
        ' Neither failed load changed the defaults that SetDefaultVal set.
        Assert.Equal(&H81, StartFrom)
        Assert.Equal(&H11, M(0))
    End Sub
End Class
