''' <summary>
''' Works as a hexadecimal keypad that keeps the typed entry in the form's own caption text. The
''' digit buttons append characters, Back and Clear edit the entry, and Enter stores it in mKeyC and
''' closes the form.
''' </summary>
Public Class sfrmPad
    Private Sub BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT9.Click, BT8.Click, BT7.Click, BT6.Click, BT5.Click, BT4.Click, BT3.Click, BT2.Click, BT1.Click, BT0.Click, BTF.Click, BTE.Click, BTD.Click, BTC.Click, BTB.Click, BTA.Click
        ' Takes the third character of the button's name, so BTA appends "A" and BT7 appends "7".
        Me.Text = Me.Text & Mid(sender.name.ToString, 3, 1)
    End Sub

    Private Sub BTBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTBack.Click
        ' Prevents Substring from being called with a length of -1 on empty text.
        If Me.Text = "" Then Exit Sub
        Me.Text = Me.Text.Substring(0, Me.Text.Length - 1)
    End Sub

    Private Sub BTCLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTCLR.Click
        Me.Text = ""
    End Sub

    Private Sub BTEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTEnter.Click
        ' The entry is copied before the clear, so mKeyC keeps the typed value.
        mKeyC = Me.Text
        Me.Text = ""
        Me.Close()
    End Sub

    Private Sub sfrmPad_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Text = ""
    End Sub
End Class
