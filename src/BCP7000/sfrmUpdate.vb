Imports ControllerBCP7000

Public Class sfrmUpdate
    ''' <summary>
    ''' One controller serves the form, pointed at the chosen port and rate on each OK.
    ''' </summary>
    Dim ctrlBCP As New ControlBCP7000()

    Private Sub sfrmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click

        ' A cancelled folder dialog ends quietly; an empty folder path is reported instead.
        If FolderBrowserDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        If FolderBrowserDialog1.SelectedPath = "" Then
            MsgBox("Can't open folder ! ", MsgBoxStyle.Critical, "Open") : Exit Sub
        End If

        ' Port and rate come from the boxes after the folder is chosen, just before the update
        ' starts.
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)

        ' UpdateKernel runs on the UI thread, so pending repaints are flushed before it blocks.
        My.Application.DoEvents()
        Refresh()
        ' The folder path goes to UpdateKernel as chosen; only a True result closes the form, and
        ' after a failure it stays open for another try.
        If ctrlBCP.UpdateKernel(tbPassword.Text, FolderBrowserDialog1.SelectedPath) = True Then
            MsgBox("OK. ")
            Me.Close()
        Else
            MsgBox("Update failure ! ", MsgBoxStyle.Critical, "Open") : Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' These handlers save the choice right away, so it persists even after Cancel.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cBaudRate = Val(ComboBox1.Text)

    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
