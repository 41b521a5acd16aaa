Imports ControllerBCP7000

''' <summary>
''' Receives the collected records and writes them to the data file in mFilePath and mFileName,
''' appended or overwritten, then shows them in sfrmRecords when View is checked. The choices are
''' kept in My.Settings.
''' </summary>
Public Class sfrmBrowse
    ''' <summary>
    ''' One controller serves the form; its port and rate are set from the boxes on each OK, before
    ''' any transfer.
    ''' </summary>
    Dim ctrlBCP As New ControlBCP7000

    Private Sub sfrmBrowse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillConnection(cbbCOMPorts, ComboBox1, tbPassword)
        ' With no stored file name the box stays empty; otherwise it shows the folder and name
        ' joined into one path.
        tbFile.Text = IIf(mFileName = "", "", System.IO.Path.Combine(mFilePath, mFileName))
        rbAppend.Checked = My.Settings.mFileAppend
        rbOverwrite.Checked = My.Settings.mFileOverwrite
        ckbView.Checked = My.Settings.mView
    End Sub

    Private Sub bnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnFile.Click
        SaveFileDialog1.InitialDirectory = mFilePath
        SaveFileDialog1.FileName = mFileName
        ' A cancelled dialog or an empty name leaves the stored folder and name as they were.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Or SaveFileDialog1.FileName = "" Then Exit Sub
        mFilePath = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        mFileName = System.IO.Path.GetFileName(SaveFileDialog1.FileName)
        tbFile.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Dim X() As Byte = Nothing

        ' Without a data file the file dialog asks for one first.
        If mFileName = "" Then bnFile_Click(sender, e)
        ' Still empty means the dialog was cancelled, so nothing is received.
        If mFileName = "" Then Exit Sub

        ctrlBCP.PortName = cbbCOMPorts.Text
        ' Val reads the leading number, so "19200" gives 19200 and text without a number gives 0.
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        ' OrElse reads X.Length only after a True result; an empty result also counts as failure,
        ' so nothing is written.
        If Not ctrlBCP.ReceiveData(tbPassword.Text, X) OrElse X.Length = 0 Then
            MsgBox("Failed! ")
            Exit Sub
        End If

        ' The last argument appends when Append is checked and otherwise replaces the file.
        My.Computer.FileSystem.WriteAllBytes(System.IO.Path.Combine(mFilePath, mFileName), X, rbAppend.Checked)
        ' Settings are saved only after a write, so a failed receive keeps the earlier choices.
        My.Settings.mFilePath = mFilePath
        My.Settings.mFileName = mFileName
        My.Settings.mFileAppend = rbAppend.Checked
        My.Settings.mFileOverwrite = rbOverwrite.Checked
        My.Settings.mView = ckbView.Checked
        My.Settings.Save()
        Me.Close()

        If ckbView.Checked Then
            sfrmRecords.mRecords = System.Text.Encoding.Default.GetString(X)
            sfrmRecords.ShowDialog()
        Else
            MsgBox("OK. ")
        End If
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Stores the rate in the shared cBaudRate as soon as it changes, whether or not OK
        ' follows.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
