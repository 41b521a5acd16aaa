' Manages the per-row field-definition controls of the menu form: each row N has a type selector
' DataTypeN, and its choice decides which of PromptN, DataSourceN, MaxLengthN, MinLengthN and
' PropertyN can be edited. A shared click handler for the PropertyN buttons works out the row from
' the button's name. It stores the row number in CurrentLine and that row's maximum length and
' fixed-length flag in MaxVal and mFix, then opens sfrmProperties modally. Cancel either saves
' through SaveSetting or calls RestoreVal before closing, and two buttons fill TextBox1 and
' TextBox2 from the value that sfrmPad leaves in mKeyC.
Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Type selectors for rows 1 to 3; Property1_Click reads their SelectedIndex to set mFix.
    ''' </summary>
    Private WithEvents DataType3 As System.Windows.Forms.ComboBox
    Private WithEvents DataType2 As System.Windows.Forms.ComboBox
    Private WithEvents DataType1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Index 0 to 2 enables every control in row 5. Index 3 leaves only Prompt5 and Property5
    ''' enabled and forces MaxLength5 to 50, and higher indices leave only Prompt5 enabled.
    ''' </summary>
    Private Sub DataType5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType5.SelectedIndexChanged
        ' The text test runs before any index test, so a "None" entry disables the whole row
        ' whatever its index.
        If DataType5.Text = "None" Then
            Prompt5.Enabled = False
            DataSource5.Enabled = False
            MaxLength5.Enabled = False
            MinLength5.Enabled = False
            Property5.Enabled = False
        Else
            If DataType5.SelectedIndex > 2 Then
                Prompt5.Enabled = True
                DataSource5.Enabled = False
                MaxLength5.Enabled = False
                MinLength5.Enabled = False
                If DataType5.SelectedIndex = 3 Then
                    Property5.Enabled = True
                    ' The value is written while MaxLength5 is disabled, so the user cannot change
                    ' it, and it is not cleared if the type later goes back to an index below 3.
                    MaxLength5.Text = 50
                Else
                    Property5.Enabled = False
                End If
            Else
                Prompt5.Enabled = True
                DataSource5.Enabled = True
                MaxLength5.Enabled = True
                MinLength5.Enabled = True
                Property5.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as row 5, applied to row 6.
    ''' </summary>
    Private Sub DataType6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType6.SelectedIndexChanged
        If DataType6.Text = "None" Then
            Prompt6.Enabled = False
            DataSource6.Enabled = False
            MaxLength6.Enabled = False
            MinLength6.Enabled = False
            Property6.Enabled = False
        Else
            If DataType6.SelectedIndex > 2 Then
                Prompt6.Enabled = True
                DataSource6.Enabled = False
                MaxLength6.Enabled = False
                MinLength6.Enabled = False
                If DataType6.SelectedIndex = 3 Then
                    Property6.Enabled = True
                    MaxLength6.Text = 50
                Else
                    Property6.Enabled = False
                End If
            Else
                Prompt6.Enabled = True
                DataSource6.Enabled = True
                MaxLength6.Enabled = True
                MinLength6.Enabled = True
                Property6.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as row 5, applied to row 7.
    ''' </summary>
    Private Sub DataType7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType7.SelectedIndexChanged
        If DataType7.Text = "None" Then
            Prompt7.Enabled = False
            DataSource7.Enabled = False
            MaxLength7.Enabled = False
            MinLength7.Enabled = False
            Property7.Enabled = False
        Else
            If DataType7.SelectedIndex > 2 Then
                Prompt7.Enabled = True
                DataSource7.Enabled = False
                MaxLength7.Enabled = False
                MinLength7.Enabled = False
                If DataType7.SelectedIndex = 3 Then
                    Property7.Enabled = True
                    MaxLength7.Text = 50
                Else
                    Property7.Enabled = False
                End If
            Else
                Prompt7.Enabled = True
                DataSource7.Enabled = True
                MaxLength7.Enabled = True
                MinLength7.Enabled = True
                Property7.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same rules as row 5, applied to row 8.
    ''' </summary>
    Private Sub DataType8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType8.SelectedIndexChanged
        If DataType8.Text = "None" Then
            Prompt8.Enabled = False
            DataSource8.Enabled = False
            MaxLength8.Enabled = False
            MinLength8.Enabled = False
            Property8.Enabled = False
        Else
            If DataType8.SelectedIndex > 2 Then
                Prompt8.Enabled = True
                DataSource8.Enabled = False
                MaxLength8.Enabled = False
                MinLength8.Enabled = False
                If DataType8.SelectedIndex = 3 Then
                    Property8.Enabled = True
                    MaxLength8.Text = 50
                Else
                    Property8.Enabled = False
                End If
            Else
                Prompt8.Enabled = True
                DataSource8.Enabled = True
                MaxLength8.Enabled = True
                MinLength8.Enabled = True
                Property8.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all eight Property buttons; the row is taken from the sender rather than
    ''' from separate handlers.
    ''' </summary>
    Private Sub Property1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Property8.Click _
, Property7.Click, Property6.Click, Property5.Click, Property4.Click, Property3.Click, Property2.Click, Property1.Click

        ' The last character of the button name gives the row: Property5 yields Val("5") - 1 = 4.
        ' This only holds while every button name ends in a single digit from 1 to 8.
        CurrentLine = Val(Strings.Right(sender.name.ToString(), 1)) - 1
        Select Case CurrentLine
            Case 0
                ' Val turns a blank or non-numeric MaxLength text into 0 instead of throwing.
                MaxVal = Val(MaxLength1.Text)
                ' mFix is True only for type index 3, the type for which the row's type handler
                ' fixes MaxLength at 50.
                mFix = IIf(DataType1.SelectedIndex = 3, True, False)
            Case 1
                MaxVal = Val(MaxLength2.Text)
                mFix = IIf(DataType2.SelectedIndex = 3, True, False)
            Case 2
                MaxVal = Val(MaxLength3.Text)
                mFix = IIf(DataType3.SelectedIndex = 3, True, False)
            Case 3
                MaxVal = Val(MaxLength4.Text)
                mFix = IIf(DataType4.SelectedIndex = 3, True, False)
            Case 4
                MaxVal = Val(MaxLength5.Text)
                mFix = IIf(DataType5.SelectedIndex = 3, True, False)
            Case 5
                MaxVal = Val(MaxLength6.Text)
                mFix = IIf(DataType6.SelectedIndex = 3, True, False)
            Case 6
                MaxVal = Val(MaxLength7.Text)
                mFix = IIf(DataType7.SelectedIndex = 3, True, False)
            Case 7
                MaxVal = Val(MaxLength8.Text)
                mFix = IIf(DataType8.SelectedIndex = 3, True, False)
        End Select

        ' ShowDialog blocks until the dialog closes, so CurrentLine, MaxVal and mFix hold this
        ' row's values for the whole time it is open.
        sfrmProperties.ShowDialog()

    End Sub

    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        ' mModified stays as it is, so a template that was open stays open. If SaveSetting returns
        ' False the form stays open, and the next Cancel asks again.
        If mModified Then
            ' Answering No discards the edits rather than cancelling the close.
            If MsgBox("Do you want to save your setting ?(Y/N) ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Yes keeps the edits, as OK does; the other paths put back the template as loaded.
                If SaveSetting() Then
                    Me.Close()
                End If
            Else
                RestoreVal()
                Me.Close()
            End If
        Else
            RestoreVal()
            Me.Close()
        End If
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Cleared first, so an empty mKeyC after the pad closes means nothing was entered, and
        ' TextBox1 keeps its text.
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox1.Text = mKeyC
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Same as Button37, but the result goes to TextBox2.
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox2.Text = mKeyC
    End Sub

End Class
