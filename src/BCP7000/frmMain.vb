''' <summary>
''' Runs a main window whose shape comes from a region, with six menu labels, arrow, enter and power
''' keys, a clock line and a popup command menu opened from the power key. Load restores port, baud
''' rate, passwords and file path from My.Settings and creates the ten menu and form archives. It
''' also ends the program if SetDefaultVal fails. MenuID is the shared menu cursor: arrow keys and
''' label clicks change it, and each change goes through ShowMenuItem. The popup commands route file
''' work through LoadVal, SaveSettings and SaveCurrentVal, with WrFile as the current path and
''' mModified deciding whether Edit and Program open and whether New and Exit offer to save.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Client-area point where a mouse button went down on the form; MouseMove uses it as the drag
    ''' anchor.
    ''' </summary>
    Dim StartX, StartY As Single

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' These two handlers are attached here rather than with Handles, so without these lines
        ' neither the drag anchor nor the power key's popup would work.
        AddHandler Me.MouseDown, AddressOf frmMain_MouseDown
        AddHandler btPower.MouseDown, AddressOf btPower_MouseDown
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim mDayStr As String
        Dim mMonth As String
        Dim mTime As String
        ' The twelve month abbreviations are packed three characters each, sliced at (Month - 1) *
        ' 3; for March that is 2 * 3 = 6, giving "Mar".
        mMonth = "JanFebMarAprMayJunJulAugSepOctNovDec"
        ' TimeOfDay.ToString yields hh:mm:ss plus any fraction, so the first five characters are
        ' hh:mm, e.g. 14:07:33.5 gives "14:07".
        mTime = Date.Now.TimeOfDay.ToString
        mDayStr = Date.Now.Day.ToString
        ' At 14:07 on 5 March the label reads " Mar   5,  14:07   0000"; the day is not
        ' zero-padded, so the text is one character shorter on days 1 to 9.
        Label8.Text = " " & mMonth.Substring((Date.Now.Month - 1) * 3, 3) & " " & _
                      "  " & _
                      mDayStr & ",  " & mTime.Substring(0, 5) & "   0000"
    End Sub

    ''' <summary>
    ''' Highlights item ID by swapping to Lime on DarkGreen, after every line is reset, so only
    ''' the chosen line stays lit however it was chosen.
    ''' </summary>
    Private Sub ShowMenuItem(ByVal ID As Integer)
        ' Every line is reset first, so the previous highlight is cleared whichever line was lit
        ' before.
        For Each Line As Label In {Label1, Label2, Label3, Label4, Label5, Label6}
            Line.ForeColor = Color.DarkGreen
            Line.BackColor = Color.Lime
        Next
        ' An ID outside 1 to 6 matches no case, so all six lines stay in the normal colours.
        Select Case ID
            Case 1
                Label1.ForeColor = Color.Lime
                Label1.BackColor = Color.DarkGreen
            Case 2
                Label2.ForeColor = Color.Lime
                Label2.BackColor = Color.DarkGreen
            Case 3
                Label3.ForeColor = Color.Lime
                Label3.BackColor = Color.DarkGreen
            Case 4
                Label4.ForeColor = Color.Lime
                Label4.BackColor = Color.DarkGreen
            Case 5
                Label5.ForeColor = Color.Lime
                Label5.BackColor = Color.DarkGreen
            Case 6
                Label6.ForeColor = Color.Lime
                Label6.BackColor = Color.DarkGreen
        End Select
        ' DoEvents processes pending window messages so the new colours are painted before the
        ' calling handler goes on.
        My.Application.DoEvents()
    End Sub

    Private Sub btDownArrow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btDownArrow.MouseDown
        ' For the left button, the 1-pixel shift makes the key look pressed, and MouseUp moves it
        ' back.
        If e.Button = MouseButtons.Left Then
            btDownArrow.Left += 1
            btDownArrow.Top += 1
        End If
        ' Down wraps from 6 to 1, and the cursor moves for any mouse button; only the pressed look
        ' is limited to the left button.
        If MenuID = 6 Then
            MenuID = 1
        Else
            MenuID += 1
        End If
        ShowMenuItem(MenuID)
    End Sub

    Private Sub btDownArrow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btDownArrow.MouseUp
        If e.Button = MouseButtons.Left Then
            ' The shift is undone only for the left button, matching MouseDown, so the key returns
            ' to its original spot.
            btDownArrow.Left -= 1
            btDownArrow.Top -= 1
        End If
    End Sub

    Private Sub btUpArrow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btUpArrow.MouseDown
        If e.Button = MouseButtons.Left Then
            btUpArrow.Left += 1
            btUpArrow.Top += 1
        End If
        ' Up wraps from 1 to 6.
        If MenuID = 1 Then
            MenuID = 6
        Else
            MenuID -= 1
        End If
        ShowMenuItem(MenuID)
    End Sub

    Private Sub btUpArrow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btUpArrow.MouseUp
        If e.Button = MouseButtons.Left Then
            btUpArrow.Left -= 1
            btUpArrow.Top -= 1
        End If
    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' e.X and e.Y are relative to the form's client area, not the screen.
        StartX = e.X
        StartY = e.Y
    End Sub

    ''' <summary>
    ''' The power key opens the popup menu that holds every command of the program.
    ''' </summary>
    Private Sub btPower_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            btPower.Left += 1
            btPower.Top += 1
        End If
        ' e.Location is relative to btPower, so the popup opens at the clicked point on the key.
        PopupMenuStrip.Show(btPower, e.Location)
    End Sub

    ''' <summary>
    ''' MouseUp is wired with Handles while MouseDown is attached in New; both must stay wired or
    ''' the key drifts by one pixel on each press.
    ''' </summary>
    Private Sub btPower_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btPower.MouseUp
        If e.Button = MouseButtons.Left Then
            btPower.Left -= 1
            btPower.Top -= 1
        End If
    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click
        ' Port, baud rate and passwords are written and saved before the prompt, so they persist
        ' even when the program itself is not saved.
        My.Settings.mPassword = mPassword
        My.Settings.mPswdM = mPswdM
        My.Settings.mBaudRate = cBaudRate
        My.Settings.mComPort = MyCOMPort
        My.Settings.Save()
        ' With mModified set, SaveSettings(WrFile) saves to the current file, or asks for a name
        ' when WrFile is empty.
        If mModified Then
            If MsgBox("Save Current Program ?(Y/N) ", MsgBoxStyle.YesNo, "Aplication Generation") = vbYes Then
                SaveSettings(WrFile)
            End If
        End If
        End
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F12 stores mEsc as True and F11 as False before closing; the next Load reads mEsc to
        ' decide whether the shaped region is applied.
        If e.KeyCode = Keys.F12 Then
            My.Settings.mEsc = True
            My.Settings.Save()
            Me.Close()
        ElseIf e.KeyCode = Keys.F11 Then
            My.Settings.mEsc = False
            My.Settings.Save()
            Me.Close()
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ShapeFirst As New System.Drawing.Drawing2D.GraphicsPath()
        Dim I As Integer
        ' Reload discards in-memory setting changes and rereads the stored values.
        My.Settings.Reload()
        mPassword = My.Settings.mPassword
        mPswdM = My.Settings.mPswdM
        cBaudRate = My.Settings.mBaudRate
        MyCOMPort = My.Settings.mComPort
        My.Settings.Reload()
        ' An empty stored path falls back to the current working directory.
        mFilePath = IIf(My.Settings.mFilePath = "", My.Computer.FileSystem.CurrentDirectory, My.Settings.mFilePath)
        mFileName = My.Settings.mFileName
        If My.Settings.mComPort <> "" Then
            MyCOMPort = My.Settings.mComPort
        End If
        ' Ten archives, indices 0 to 9, are created before SetDefaultVal runs.
        For I = 0 To 9
            dMenu(I) = New MenuArchive
            dForm(I) = New FormArchive
        Next I
        ' Without the defaults the program ends at once.
        If Not SetDefaultVal() Then
            MsgBox("Cannot open file 'Default.mag', Program terminate !", MsgBoxStyle.Critical)
            End
        End If
        ' The path ends with a backslash, so appending a file name forms a full path.
        MyAppPath = My.Computer.FileSystem.CurrentDirectory & "\"
        ' The form takes the background image's size so the outline coordinates below line up with
        ' the picture.
        Me.Size = Me.BackgroundImage.Size
        ' When mEsc is True the form keeps its full rectangular shape.
        If Not My.Settings.mEsc Then
            ' Consecutive AddLine calls in one figure are joined; where an end point differs from
            ' the next start, such as (24,267) then (24,268), GraphicsPath adds a connecting
            ' segment.
            ShapeFirst.AddLine(0, 20, 5, 238)
            ShapeFirst.AddLine(5, 238, 24, 267)
            ShapeFirst.AddLine(24, 268, 24, 528)
            ShapeFirst.AddLine(24, 528, 28, 535)
            ShapeFirst.AddLine(28, 535, 33, 538)
            ShapeFirst.AddLine(33, 538, 72, 538)

            ShapeFirst.AddLine(72, 536, 162, 536)
            ShapeFirst.AddLine(162, 538, 204, 538)
            ShapeFirst.AddLine(204, 538, 210, 530)
            ShapeFirst.AddLine(210, 530, 211, 265)
            ShapeFirst.AddLine(211, 265, 229, 238)

            ShapeFirst.AddLine(229, 238, 234, 21)
            ShapeFirst.AddLine(234, 20, 230, 12)
            ShapeFirst.AddLine(230, 12, 220, 6)
            ShapeFirst.AddLine(220, 6, 187, 0)
            ShapeFirst.AddLine(187, 5, 150, 3)
            ShapeFirst.AddLine(150, 3, 82, 3)
            ShapeFirst.AddLine(82, 3, 48, 5)
            ShapeFirst.AddLine(48, 0, 14, 5)
            ShapeFirst.AddLine(14, 7, 11, 7)
            ShapeFirst.AddLine(11, 7, 4, 14)
            ShapeFirst.AddLine(4, 14, 0, 20)
            ' The outline ends where it starts; Mono's region of an open figure is empty.
            ShapeFirst.CloseFigure()
            ' Pixels outside the outline are no longer part of the window, so they are neither
            ' drawn nor clickable.
            Me.Region = New Region(ShapeFirst)
        End If
        ' Lights the starting MenuID so one line is highlighted once the form appears.
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Clicking a line sets the cursor directly, so the arrow keys continue from the clicked
        ' line.
        MenuID = 1
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        MenuID = 2
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        MenuID = 3
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        MenuID = 4
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        MenuID = 5
        ShowMenuItem(MenuID)
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        MenuID = 6
        ShowMenuItem(MenuID)
    End Sub

    Private Sub btEnter_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btEnter.MouseDown
        If e.Button = MouseButtons.Left Then
            btEnter.Left += 1
            btEnter.Top += 1
        End If
    End Sub

    Private Sub btEnter_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btEnter.MouseUp
        If e.Button = MouseButtons.Left Then
            btEnter.Left -= 1
            btEnter.Top -= 1
        End If
        Select Case MenuID
            Case 1

            Case 2

            Case 3

            Case 4

            Case 5

            Case 6

        End Select
    End Sub

    Private Sub newToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newToolStripMenuItem.Click
        ' These flags are set before the save prompt and the default reload.
        mFirst = True
        mFirstForm = True
        If mModified Then
            If MsgBox("Save Current Program ?(Y/N) ", MsgBoxStyle.YesNo, "Aplication Generation") = vbYes Then
                My.Settings.mPassword = mPassword
                My.Settings.mPswdM = mPswdM
                ' The passwords are copied into My.Settings without calling Save, so they persist
                ' only through a later Save call such as the one in Exit.
                SaveSettings(WrFile)
            End If
        End If
        If Not SetDefaultVal() Then
            MsgBox("Cannot open file 'Default.mag', Program terminate !", MsgBoxStyle.Critical)
            End
        Else
            OpenFileDialog1.FileName = ""
            SaveFileDialog1.FileName = ""
            ' mModified is cleared before frmMenuForm is shown modally.
            mModified = False
            frmMenuForm.ShowDialog()
            ' This runs after the dialog closes; an empty WrFile makes the next Save ask for a
            ' file name.
            WrFile = ""
        End If
    End Sub
    Private Sub aboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutToolStripMenuItem.Click
        AboutBox.ShowDialog()

    End Sub
    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The form moves by the cursor's offset from the anchor: pressed at (40,10) and moved
            ' to client (45,12), it moves 5 right and 2 down, which brings the cursor back to
            ' (40,10) relative to the form.
            Me.Left = Me.Left + e.X - StartX
            Me.Top = Me.Top + e.Y - StartY
        End If
    End Sub
    Private Sub saveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveAsToolStripMenuItem.Click
        ' An empty argument makes SaveSettings always ask for a file name.
        SaveSettings("")
    End Sub

    Private Sub openToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openToolStripMenuItem.Click
        OpenFileDialog1.Filter = "(*.bcp)|*.bcp"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then Exit Sub
            If LoadVal(OpenFileDialog1.FileName) Then
                mOpen = True
                mFirst = True
                mFirstForm = True
                ' The opened path becomes the save target, so Save writes back to the same file
                ' without asking.
                SaveFileDialog1.FileName = OpenFileDialog1.FileName
                WrFile = SaveFileDialog1.FileName
                frmMenuForm.ShowDialog()
            Else
                MsgBox("Can't open file ! ", MsgBoxStyle.Critical, "Open")
            End If
        End If
    End Sub
    Private Sub SaveSettings(ByVal mMyFile As String)
        ' The dialog appears when either the current file or the argument is empty; Save passes
        ' WrFile, so it writes directly only after Open or an earlier save has set a path.
        If WrFile = "" Or mMyFile = "" Then
            SaveFileDialog1.Filter = "(*.bcp)|*.bcp"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If SaveFileDialog1.FileName = "" Then Exit Sub
                If SaveCurrentVal(SaveFileDialog1.FileName) Then
                    MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                    ' WrFile changes only after a successful write; a failed save keeps the
                    ' previous path.
                    WrFile = SaveFileDialog1.FileName
                Else
                    MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                End If
            End If
        Else
            If SaveCurrentVal(mMyFile) Then
                MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                WrFile = mMyFile
            Else
                MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
            End If
        End If
    End Sub

    Private Sub editToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editToolStripMenuItem.Click
        ' Edit opens only while mModified is set, and mEdit is raised before the modal menu form
        ' is shown.
        If mModified Then
            mEdit = True
            frmMenuForm.ShowDialog()
        Else
            MsgBox("Please open an application template.")
        End If
    End Sub

    Private Sub receiveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles receiveDataToolStripMenuItem.Click
        sfrmBrowse.ShowDialog()
    End Sub
    Private Sub UpdateKernelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateKernelToolStripMenuItem.Click
        sfrmUpdate.ShowDialog()
    End Sub
    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click
        ' Uses the same mModified check as Edit before opening the download dialog.
        If mModified Then
            sfrmDownload.ShowDialog()
        Else
            MsgBox("Please open an application template.")
        End If
    End Sub
    Private Sub FirmwareVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareVersionToolStripMenuItem.Click
        sfrmKernelVersion.ShowDialog()
    End Sub

    Private Sub saveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveToolStripMenuItem.Click
        ' Passes WrFile, so a program never saved before goes through the Save dialog.
        SaveSettings(WrFile)
    End Sub
    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        sfrmPassword.ShowDialog()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click
        sfrmSettings.ShowDialog()
    End Sub

    Private Sub UserIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserIDToolStripMenuItem.Click
        sfrmUserID.ShowDialog()
    End Sub
End Class
