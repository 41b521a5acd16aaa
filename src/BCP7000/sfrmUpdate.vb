Imports ControllerBCP7000

Public Class sfrmUpdate
    Dim ctrlBCP As New ControlBCP7000()

    Private Sub sfrmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim j As Integer, b_Found As Boolean = False

        tbPassword.Text = IIf(mPswdM = True, mPassword, "")
        cbbCOMPorts.Items.Clear()
        For j = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames.Item(j))  '將硬體上的Port添加到規格列表上
            If My.Computer.Ports.SerialPortNames.Item(j) = MyCOMPort Then
                b_Found = True
            End If
        Next j
        ' Falls back to the first listed port when the saved port is missing or empty, and to none
        ' with no serial ports at all.
        cbbCOMPorts.Text = If(b_Found = True, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames.Item(0), MyCOMPort), My.Computer.Ports.SerialPortNames.FirstOrDefault())

        ' In a drop-down list, this only selects a rate when cBaudRate matches one of the four
        ' items. Otherwise nothing is selected and Val gives 0 on OK.
        ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click

        If FolderBrowserDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        If FolderBrowserDialog1.SelectedPath = "" Then
            MsgBox("Can't open folder ! ", MsgBoxStyle.Critical, "Open") : Exit Sub
        End If

        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)

        ' UpdateKernel runs on the UI thread, so pending repaints are flushed before it blocks.
        My.Application.DoEvents()
        Refresh()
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
