Imports ControllerBCP7000

''' <summary>
''' Asks the terminal for its kernel version and shows the text that comes back.
''' </summary>
Public Class sfrmKernelVersion
    Dim ctrlBCP As New ControlBCP7000

    Private Sub sfrmKernelVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
        ' Cleared so the label holds text only after a query made since the form opened.
        lbVersion.Text = ""
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ctrlBCP.PortName = cbbCOMPorts.Text
        ' Port and rate are read from the boxes at the moment of the click.
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        ' The returned string is shown as it comes, with no check of its content.
        lbVersion.Text = ctrlBCP.KernelVersion(tbPassword.Text)
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Stores the rate in the shared cBaudRate right away, even if the form is then cancelled.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
