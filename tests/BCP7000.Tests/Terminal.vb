<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The terminal stand-in that tests/run.sh starts: its port, the folder where it keeps what it
''' received, and a port where nothing answers.
''' </summary>
Friend Module Terminal
    Public ReadOnly Port As String = If(Environment.GetEnvironmentVariable("PORT"), "/dev/ttyUSB0")
    Public ReadOnly State As String = If(Environment.GetEnvironmentVariable("STATE"), "/tmp/bcp7000-terminal")
    Public ReadOnly SilentPort As String = If(Environment.GetEnvironmentVariable("SILENT_PORT"), "/tmp/bcp7000-silent")

    Private ReadOnly Files As String = NewFolder()

    Private Function NewFolder() As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "bcp7000-tests")
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
        IO.Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>
    ''' A new path in the tests' own folder, emptied when they start, so the file dialogs list only
    ''' what the tests made.
    ''' </summary>
    Public Function Scratch(Optional ByVal Extension As String = ".tmp") As String
        Return IO.Path.Combine(Files, Guid.NewGuid().ToString("N") & Extension)
    End Function

    Public Sub Forget(ByVal Letter As String)
        IO.File.Delete(IO.Path.Combine(State, Letter & ".bin"))
    End Sub

    ''' <summary>
    ''' What the stand-in kept for a command, waiting for it up to five seconds.
    ''' </summary>
    Public Function Received(ByVal Letter As String) As Byte()
        Dim Path As String = IO.Path.Combine(State, Letter & ".bin")
        For I As Integer = 1 To 100
            If IO.File.Exists(Path) Then Return IO.File.ReadAllBytes(Path)
            Threading.Thread.Sleep(50)
        Next
        Throw New Xunit.Sdk.XunitException("the terminal stand-in kept nothing for " & Letter)
    End Function

    ''' <summary>
    ''' Answers UserList's boxes: the login with LoginID, the user list with 123 as Admin, a row whose
    ''' ID was cleared and 456 as User, a new ID with 789.
    ''' </summary>
    Public Function UserTable(Optional ByVal LoginID As String = "123") As Action(Of Form)
        Return Sub(F)
                   If TypeOf F Is sfrmUserList Then
                       Dim Grid = CType(F.Controls("DataGridView1"), DataGridView)
                       Grid.Rows.Clear()
                       Grid.Rows.Add("123", "Admin")
                       Grid.Rows.Add("", "User")
                       Grid.Rows.Add("456", "User")
                   Else
                       F.Controls.OfType(Of TextBox)().First().Text = IIf(F.Text = "Login", LoginID, "789")
                   End If
                   Modal.Press(F, "OK")
               End Sub
    End Function

    ''' <summary>
    ''' A folder with six kernel files U1..U6 of 64 KiB; file j holds byte (i + j) Mod 251 at offset i.
    ''' </summary>
    Public Function KernelFolder() As String
        Dim Folder As String = Scratch("")
        IO.Directory.CreateDirectory(Folder)
        For J As Integer = 1 To 6
            IO.File.WriteAllBytes(IO.Path.Combine(Folder, "U" & J & ".pkb"), Enumerable.Range(0, &H10000).Select(Function(I) CByte((I + J) Mod 251)).ToArray())
        Next
        Return Folder
    End Function

    ''' <summary>
    ''' Fills the template in MMS with a different value in every field that a template file holds.
    ''' </summary>
    Public Sub FillTemplate()
        Dim V As Integer = 0
        For I As Integer = 0 To 9
            MMS.dMenu(I) = New MenuArchive With {.Esc = I + 1, .Caption = "Caption" & I, .Data = I Mod 8}
            For J As Integer = 0 To 9
                MMS.dMenu(I).Item(J) = "Item" & I & "." & J
                MMS.dMenu(I).NextItem(J) = IIf(J > 4, 124 + J, J)
            Next
            MMS.dForm(I) = New FormArchive
            For Each Field In GetType(FormArchive).GetFields()
                If Field.Name.EndsWith("Length") AndAlso (Field.Name.StartsWith("Prefix") Or Field.Name.StartsWith("Suffix")) Then Continue For
                If Field.FieldType Is GetType(Byte) Then
                    V += 1 : Field.SetValue(MMS.dForm(I), CByte(V Mod 256))
                Else
                    Dim Values = CType(Field.GetValue(MMS.dForm(I)), Array)
                    For J As Integer = 0 To 7
                        V += 1
                        Values.SetValue(IIf(Field.FieldType Is GetType(String()), Field.Name & I & J, CByte(V Mod 256)), J)
                    Next
                End If
            Next
        Next
        For I As Integer = 0 To 127
            MMS.M(I) = 255 - I
        Next
        MMS.StartFrom = 1 : MMS.Delimiter1 = &H3B : MMS.Delimiter2 = &H7C
    End Sub
End Module
