''' <summary>
''' Lists the received records, one row a record, split into fields at each character of
''' mDelimiter (none: one field a record). sfrmDelimiter sets mDelimiter.
''' </summary>
Public Class sfrmRecords
    Public mDelimiter As String = ","
    Public mRecords As String = ""

    Private Sub sfrmRecords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Redraw()
    End Sub

    Private Sub Redraw()
        Dim Fields() As String

        dgvRecords.Rows.Clear()
        dgvRecords.Columns.Clear()
        For Each Record As String In mRecords.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Fields = IIf(mDelimiter = "", New String() {Record}, Record.Split(mDelimiter.ToCharArray()))
            Do While dgvRecords.Columns.Count < Fields.Length
                dgvRecords.Columns.Add("Field" & (dgvRecords.Columns.Count + 1), "Field " & (dgvRecords.Columns.Count + 1))
            Loop
            dgvRecords.Rows.Add(Fields)
        Next
    End Sub

    Private Sub bnDelimiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnDelimiter.Click
        sfrmDelimiter.ShowDialog()
        Redraw()
    End Sub

    Private Sub bnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnClose.Click
        Me.Close()
    End Sub
End Class
