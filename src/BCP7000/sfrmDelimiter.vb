''' <summary>
''' A form for choosing a delimiter of zero, one or two characters, which Button1 stores in
''' sfrmRecords.mDelimiter before closing. The cbDelimiter choice decides which pairs of boxes are
''' enabled and how many characters are stored. Each pair keeps a numeric code box (tbV) and a
''' character box (tbC) in step, because editing either one rewrites the other through its
''' TextChanged handler. Load preselects "1".
''' </summary>
Public Class sfrmDelimiter

    Private Sub cbDelimiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDelimiter.SelectedIndexChanged

        ' "1" enables only the first pair, "0" disables both, and any other text enables both.
        If cbDelimiter.Text = "1" Then

            tbV1.Enabled = True
            tbC1.Enabled = True

            tbV2.Enabled = False
            tbC2.Enabled = False

        ElseIf cbDelimiter.Text = "0" Then

            tbV1.Enabled = False
            tbC1.Enabled = False

            tbV2.Enabled = False
            tbC2.Enabled = False

        Else
            tbV1.Enabled = True
            tbC1.Enabled = True

            tbV2.Enabled = True
            tbC2.Enabled = True
        End If
    End Sub

    Private Sub tbV1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbV1.TextChanged
        If tbV1.Text = "" Then
            Return
        End If

        ' Val reads only the leading number, so non-numeric text gives 0. An out-of-range value
        ' shows a message and leaves tbC1 as it was, while "65" turns into "A".
        If Val(tbV1.Text) > 255 Or Val(tbV1.Text) < 0 Then
            MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
            Exit Sub
        End If

        tbC1.Text = Chr(CInt(Val(tbV1.Text)))

    End Sub

    Private Sub tbV2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbV2.TextChanged
        If tbV2.Text = "" Then
            Return
        End If

        If Val(tbV2.Text) > 255 Or Val(tbV2.Text) < 0 Then
            MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
            Exit Sub
        End If

        tbC2.Text = Chr(CInt(Val(tbV2.Text)))

    End Sub

    Private Sub tbC1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbC1.TextChanged
        If tbC1.Text = "" Then
            Return
        End If
        ' Asc reads only the first character, so typing "AB" sets tbV1 to "65".
        tbV1.Text = Asc(tbC1.Text).ToString
    End Sub

    Private Sub tbC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbC2.TextChanged
        If tbC2.Text = "" Then
            Return
        End If
        tbV2.Text = Asc(tbC2.Text).ToString

    End Sub

    Private Sub sfrmDelimiter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbDelimiter.Text = "1"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cbDelimiter.Text = "1" Then
            My.Forms.sfrmRecords.mDelimiter = tbC1.Text
        ElseIf cbDelimiter.Text = "0" Then
            My.Forms.sfrmRecords.mDelimiter = ""
        Else
            ' Codes 13 and 10 in the two pairs, for example, give a two-character delimiter.
            My.Forms.sfrmRecords.mDelimiter = tbC1.Text & tbC2.Text
        End If
        Me.Close()
    End Sub
End Class
