Imports ControllerBCP7000

''' <summary>
''' Edits the terminal's user IDs through ControlBCP7000.UserList and shows the word that comes
''' back: OK, Cancel, Invalid ID, Invalid Password or Communications Error.
''' </summary>
Public Class sfrmUserID
    Dim ctrlBCP As New ControlBCP7000

    Private Sub sfrmUserID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
        lbResult.Text = ""
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        lbResult.Text = ctrlBCP.UserList(tbPassword.Text)
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
