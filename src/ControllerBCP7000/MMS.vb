''' <summary>
''' State that the program's forms share: the template being edited (menus, forms, the start
''' point, the two delimiters and the 128-byte block M), the copies that Cancel puts back, and the
''' connection settings. A template file holds the fields in the order ControlBCP7000.LoadVal
''' reads them.
''' </summary>
Public Module MMS
    Public dMenu(9) As MenuArchive
    Public dForm(9) As FormArchive
    Public bMenu(9) As MenuArchive
    Public bForm(9) As FormArchive

    Public M(127) As Byte
    Public N(127) As Byte

    Public StartFrom As Byte = &H81
    Public Delimiter1 As Byte = &H2C
    Public Delimiter2 As Byte = &H0
    Public bStartFrom As Byte = &H81
    Public bDelimiter1 As Byte = &H2C
    Public bDelimiter2 As Byte = &H0

    Public CurrentMenu As Integer
    Public CurrentForm As Integer
    Public CurrentLine As Integer
    Public MaxVal As Integer
    Public mFix As Boolean
    Public mKeyC As String = ""

    Public mFirst As Boolean
    Public mFirstForm As Boolean
    Public mModified As Boolean
    Public mOpen As Boolean
    Public mEdit As Boolean

    ''' <summary>
    ''' The highlighted line of the main window, 1 to 6.
    ''' </summary>
    Public MenuID As Integer = 1

    Public mPassword As String = ""
    Public mPswdM As Boolean
    Public cBaudRate As Integer = 19200
    Public MyCOMPort As String = ""

    Public mFilePath As String = ""
    Public mFileName As String = ""
    Public MyAppPath As String = ""
    Public WrFile As String = ""

    ' The text not yet read by LoadVal.
    Private Txt As String

    ''' <summary>
    ''' Reads two hex digits and drops them with the Skip - 2 characters that follow. A file too
    ''' short for the field gives Right a negative length, which throws.
    ''' </summary>
    Private Function ReadHex(Optional ByVal Skip As Integer = 3) As Byte
        ReadHex = Val("&H" & Left(Txt, 2)) : Txt = Right(Txt, Len(Txt) - Skip)
    End Function

    Private Function ReadText() As String
        ReadText = Left(Txt, InStr(Txt, ",") - 1) : Txt = Right(Txt, Len(Txt) - Len(ReadText) - 1)
    End Function

    ''' <summary>
    ''' Reads a template file. Nothing changes unless the whole file reads, and a file that ends
    ''' after the M block leaves FixDataLength and Align at 0, as ControlBCP7000.LoadVal does.
    ''' </summary>
    Public Function LoadVal(ByVal mFile As String) As Boolean
        Dim Menus(9) As MenuArchive
        Dim Forms(9) As FormArchive
        Dim Block(127) As Byte
        Dim S(2) As Byte
        Dim I, J As Integer

        Try
            Txt = My.Computer.FileSystem.ReadAllText(mFile)
            For I = 0 To 9
                Menus(I) = New MenuArchive
                Menus(I).Esc = ReadHex()
                Menus(I).Caption = ReadText()
                Menus(I).Data = ReadHex()
                For J = 0 To 9
                    Menus(I).Item(J) = ReadText()
                    Menus(I).NextItem(J) = ReadHex()
                Next
            Next
            S(0) = ReadHex()
            S(1) = ReadHex()
            S(2) = ReadHex(4)
            For I = 0 To 9
                Forms(I) = New FormArchive
                With Forms(I)
                    .DateStamp = ReadHex()
                    .Esc = ReadHex()
                    ReadHex()
                    .NextItem = ReadHex()
                    .Record = ReadHex()
                    .TimeStamp = ReadHex()
                    For J = 0 To 7
                        .DataType(J) = ReadHex()
                        .InputSource(J) = ReadHex()
                        ReadHex()
                        .MaxLength(J) = ReadHex()
                        .MinLength(J) = ReadHex()
                        .Prompt(J) = ReadText()
                        .InitValue(J) = ReadHex()
                        .InitialValue(J) = ReadText()
                        .AddPrefix(J) = ReadHex()
                        .Prefix(J) = ReadText()
                        .AddSuffix(J) = ReadHex()
                        .Suffix(J) = ReadText()
                        .ReadPartialBarcode(J) = ReadHex()
                        .BarcodeStartPosition(J) = ReadHex()
                        .BarcodeMaxLength(J) = ReadHex()
                        .AutoENTER(J) = ReadHex()
                    Next
                End With
            Next
            For I = 0 To 127
                Block(I) = ReadHex()
            Next
            If Len(Txt) >= 2 Then
                Txt = Right(Txt, Len(Txt) - 1)
                For I = 0 To 9
                    For J = 0 To 7
                        Forms(I).FixDataLength(J) = ReadHex()
                        Forms(I).Align(J) = ReadHex()
                    Next
                Next
            End If
        Catch ex As Exception
            Return False
        End Try

        dMenu = Menus
        dForm = Forms
        M = Block
        StartFrom = S(0)
        Delimiter1 = S(1)
        Delimiter2 = S(2)
        Return True
    End Function

    Private Function HexOf(ByVal B As Byte) As String
        Return Right("0" & Hex(B), 2)
    End Function

    ''' <summary>
    ''' Writes the current template: each number as two hex digits and a comma, each text
    ''' followed by a comma. Line ends stand after Delimiter2, after the M block and at the end,
    ''' where LoadVal skips one or two extra characters.
    ''' </summary>
    Public Function SaveCurrentVal(ByVal mFile As String) As Boolean
        Dim T As New System.Text.StringBuilder
        Dim I, J As Integer

        Try
            For I = 0 To 9
                T.Append(HexOf(dMenu(I).Esc) & "," & dMenu(I).Caption & "," & HexOf(dMenu(I).Data) & ",")
                For J = 0 To 9
                    T.Append(dMenu(I).Item(J) & "," & HexOf(dMenu(I).NextItem(J)) & ",")
                Next
            Next
            T.Append(HexOf(StartFrom) & "," & HexOf(Delimiter1) & "," & HexOf(Delimiter2) & vbCrLf)
            For I = 0 To 9
                With dForm(I)
                    T.Append(HexOf(.DateStamp) & "," & HexOf(.Esc) & ",00," & HexOf(.NextItem) & "," & HexOf(.Record) & "," & HexOf(.TimeStamp) & ",")
                    For J = 0 To 7
                        T.Append(HexOf(.DataType(J)) & "," & HexOf(.InputSource(J)) & ",00," & HexOf(.MaxLength(J)) & "," & HexOf(.MinLength(J)) & ",")
                        T.Append(.Prompt(J) & "," & HexOf(.InitValue(J)) & "," & .InitialValue(J) & ",")
                        T.Append(HexOf(.AddPrefix(J)) & "," & .Prefix(J) & "," & HexOf(.AddSuffix(J)) & "," & .Suffix(J) & ",")
                        T.Append(HexOf(.ReadPartialBarcode(J)) & "," & HexOf(.BarcodeStartPosition(J)) & "," & HexOf(.BarcodeMaxLength(J)) & "," & HexOf(.AutoENTER(J)) & ",")
                    Next
                End With
            Next
            For I = 0 To 127
                T.Append(HexOf(M(I)) & IIf(I = 127, vbCrLf, ","))
            Next
            For I = 0 To 9
                For J = 0 To 7
                    T.Append(HexOf(dForm(I).FixDataLength(J)) & "," & HexOf(dForm(I).Align(J)) & IIf(I = 9 And J = 7, vbCrLf, ","))
                Next
            Next
            My.Computer.FileSystem.WriteAllText(mFile, T.ToString, False)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads Default.mag from the program's folder.
    ''' </summary>
    Public Function SetDefaultVal() As Boolean
        Return LoadVal(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Default.mag"))
    End Function

    ''' <summary>
    ''' The list index of a stored menu or form target: 0 (Main) to 10 (Menu10) stay, and 129
    ''' (Form1) and up give 11 and up.
    ''' </summary>
    Public Function idConvert(ByVal mID As Integer) As Integer
        Return IIf(mID > 128, mID - 118, mID)
    End Function

    ''' <summary>
    ''' The byte a template keeps for a number typed into a length or position box: Val of the text
    ''' kept within 0 to 255, then rounded half to even, so "-5" gives 0, "300" gives 255 and "2.5"
    ''' gives 2.
    ''' </summary>
    Public Function ByteOf(ByVal Text As String) As Byte
        Return CByte(Math.Min(Math.Max(Val(Text), 0), 255))
    End Function

    ''' <summary>
    ''' A copy of a menu or form record whose arrays are copies too, so that the backups Cancel puts
    ''' back do not change with the record being edited.
    ''' </summary>
    Public Function CopyOf(Of T As {Class, New})(ByVal Record As T) As T
        CopyOf = New T
        For Each Field As Reflection.FieldInfo In GetType(T).GetFields()
            Field.SetValue(CopyOf, If(Field.FieldType.IsArray, CType(Field.GetValue(Record), Array).Clone(), Field.GetValue(Record)))
        Next
    End Function
End Module
