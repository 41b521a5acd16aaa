''' <summary>
''' Two record classes hold settings as public fields and contain no logic beyond their
''' constructors, which give each new instance fixed starting values. MenuArchive describes one
''' menu: a caption, item texts with a NextItem byte for each item, and Esc and Data bytes.
''' FormArchive describes one form of input fields, with each field's settings spread across
''' parallel arrays that share the same field index.
''' </summary>
Public Class MenuArchive
    Public Caption As String
    Public Item(10) As String
    Public Esc As Byte
    Public Data As Byte
    Public NextItem(10) As Byte

    ''' <summary>
    ''' The loop fills item slots 0 to 9 with empty text and a NextItem of 0, and Data starts at 1
    ''' while Esc starts at 0.
    ''' </summary>
    Public Sub New()
        Dim a As Integer
        For a = 0 To 9
            Item(a) = ""
            NextItem(a) = 0
        Next
        Caption = ""
        Esc = 0
        Data = 1
    End Sub
End Class

Public Class FormArchive
    Public Esc As Byte
    Public NextItem As Byte
    Public DateStamp As Byte
    Public TimeStamp As Byte
    Public Record As Byte
    Public Prompt(8) As String
    Public DataType(8) As Byte
    Public InputSource(8) As Byte
    Public MinLength(8) As Byte
    Public MaxLength(8) As Byte

    Public InitValue(8) As Byte
    Public InitialValue(8) As String

    Public AddPrefix(8) As Byte
    Public Prefix(8) As String
    Public PrefixLength(8) As Byte
    Public AddSuffix(8) As Byte
    Public Suffix(8) As String
    Public SuffixLength(8) As Byte
    Public ReadPartialBarcode(8) As Byte
    Public BarcodeStartPosition(8) As Byte
    Public BarcodeMaxLength(8) As Byte
    Public AutoENTER(8) As Byte

    Public FixDataLength(8) As Byte
    Public Align(8) As Byte

    Public Sub New()
        Dim a As Integer

        ' Index a in every array belongs to the same field, and this loop sets up fields 0 to 7,
        ' each with a maximum length of 50, a barcode start position of 1 and AutoENTER set to 1.
        For a = 0 To 7
            Prompt(a) = ""
            InitValue(a) = 0
            InitialValue(a) = ""
            AddPrefix(a) = 0
            Prefix(a) = ""
            AddSuffix(a) = 0
            Suffix(a) = ""
            DataType(a) = 0
            InputSource(a) = 0
            MinLength(a) = 0
            MaxLength(a) = 50
            SuffixLength(a) = 0
            FixDataLength(a) = 0
            PrefixLength(a) = 0
            SuffixLength(a) = 0
            ReadPartialBarcode(a) = 0
            BarcodeStartPosition(a) = 1
            BarcodeMaxLength(a) = 0
            AutoENTER(a) = 1
            Align(a) = 0
        Next
        Esc = 0
        NextItem = 129
        DateStamp = 0
        TimeStamp = 0
        Record = 0

    End Sub
End Class
