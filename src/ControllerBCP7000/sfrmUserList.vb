''' <summary>
''' Edits a user list through a grid whose first column is an ID and whose second is Admin or User.
''' Load fills the grid from Us and L, stopping at the first empty ID. OK requires at least one
''' Admin, writes the grid back into Us and L, and closes the form, while Cancel closes the form
''' without writing. Edits to the ID column are checked for digits.
''' </summary>
Public Class sfrmUserList

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ii As Integer
        Dim row As Integer
        Dim flag As Boolean

        flag = False
        ' Only a row with a non-empty ID can count as the Admin.
        For ii = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(ii).Cells(0).Value <> "" And DataGridView1.Rows(ii).Cells(1).Value = "Admin" Then flag = True
        Next
        ' The Admin check applies only when the grid has more than one row, so a single row can be
        ' saved without an Admin.
        If flag = False And DataGridView1.Rows.Count > 1 Then
            MsgBox("Please at least assign one 'Admin'")
            Exit Sub
        End If

        DialogResult = DialogResult.OK
        ' All 64 slots are written, and users past the 64th are not stored. Rows with an empty ID are
        ' skipped, so no gap ends the list before its last user.
        row = 0
        For ii = 0 To 63
            Do While row < DataGridView1.Rows.Count AndAlso DataGridView1.Rows(row).Cells(0).Value = ""
                row += 1
            Loop
            If row >= DataGridView1.Rows.Count Then
                Us(ii) = ""
                L(ii) = 0
            Else
                Us(ii) = DataGridView1.Rows(row).Cells(0).Value
                ' A row such as 123/User is stored as Us = "123" and L = 1, and any role other
                ' than Admin maps to 1.
                L(ii) = IIf(DataGridView1.Rows(row).Cells(1).Value = "Admin", 0, 1)
            End If
            ' Moving past the row just used lets the next slot take the next user.
            row += 1
        Next

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel

        Me.Close()
    End Sub

    Private Sub sfrmUserList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NewRow(2) As String
        Dim ii As Integer

        For ii = 0 To 63
            ' An empty ID ends the list, which matches how OK packs users together without gaps.
            If Us(ii) = "" Then Exit For

            NewRow(0) = Us(ii)
            NewRow(1) = IIf(L(ii) = 0, "Admin", "User")

            DataGridView1.Rows.Add(NewRow)
        Next
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim c As Integer
        Dim r As Integer
        Dim ptr As Integer

        ' Header cells report a row index below 0, and column 1 edits are not checked.
        If e.RowIndex < 0 Then Exit Sub

        c = e.ColumnIndex
        r = e.RowIndex
        If c = 1 Then Exit Sub
        If DataGridView1.Rows(r).Cells(0).Value = "" Then Exit Sub

        ' The message appears once for each character outside 0 to 9, so a4b shows it twice. The
        ' value is kept and the cell is only selected.
        For ptr = 0 To DataGridView1.Rows(r).Cells(0).Value.ToString.Length - 1
            If Asc(DataGridView1.Rows(r).Cells(0).Value.ToString.Substring(ptr, 1)) < Asc("0") Or Asc(DataGridView1.Rows(r).Cells(0).Value.ToString.Substring(ptr, 1)) > Asc("9") Then
                MsgBox("Numeric only !!")
                DataGridView1.Rows(r).Cells(0).Selected = True
            End If
        Next
    End Sub
End Class
