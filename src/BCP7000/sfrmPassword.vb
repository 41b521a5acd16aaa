' Changes the device password over a serial link. On OK the new entry must match its confirmation;
' then the controller is pointed at the selected port and baud rate and asked to change the
' password. Only on success are the trimmed new password and the checkbox flag copied to the
' shared variables and saved to settings.
Imports ControllerBCP7000

Public Class sfrmPassword
    Dim ctrlBCP As New ControllerBCP7000.ControlBCP7000

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ' Both sides are trimmed, so entries that differ only in leading or trailing spaces count
        ' as matching.
        If Trim(tbConfirmPassword.Text) <> Trim(tbNewPassword.Text) Then
            MsgBox("Please reconfirm your password ! ")
            tbNewPassword.Select()
            tbNewPassword.SelectionStart = 0
            tbNewPassword.SelectionLength = Len(tbNewPassword.Text)
            Exit Sub
        End If

        ctrlBCP.PortName = cbbCOMPorts.Text
        ' Val reads the leading number, so "9600" gives 9600 and empty or non-numeric text gives
        ' 0.
        ctrlBCP.BaudRate = Val(ComboBox1.Text)


        ' The untrimmed texts are sent to the controller.
        If ctrlBCP.ChangePassword(tbPassword.Text, tbNewPassword.Text) Then
            mPassword = Trim(tbNewPassword.Text)
            mPswdM = ckbPswdM.Checked
            My.Settings.mPassword = mPassword
            My.Settings.mPswdM = mPswdM
            My.Settings.Save()
            Me.Close()
            MsgBox("OK. ")
        Else
            MsgBox("Failed! ")
        End If

    End Sub
    Private Sub sfrmPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
        tbNewPassword.Text = ""
        tbConfirmPassword.Text = ""
        ' Restores the checkbox from the shared flag saved on the last successful change.
        ckbPswdM.Checked = mPswdM
    End Sub

    Private Sub tbPassword_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPassword.Enter
        tbPassword.SelectionStart = 0
        tbPassword.SelectionLength = Len(tbPassword.Text)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Keeps the shared baud value in step with the selection.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
