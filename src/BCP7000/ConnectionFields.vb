''' <summary>
''' The connection fields that sfrmKernelVersion, sfrmUserID and sfrmBrowse share with the other
''' dialogs: the serial ports preselecting MyCOMPort, the baud rate cBaudRate and the password,
''' filled in when it is memorized.
''' </summary>
Friend Module ConnectionFields
    Friend Sub FillConnection(ByVal Ports As ComboBox, ByVal BaudRates As ComboBox, ByVal Password As TextBox)
        Dim b As Boolean = False

        Password.Text = IIf(mPswdM, mPassword, "")
        Ports.Items.Clear()
        For i As Integer = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Ports.Items.Add(My.Computer.Ports.SerialPortNames(i))
            If My.Computer.Ports.SerialPortNames(i) = MyCOMPort Then b = True
        Next
        ' As in the other dialogs, no port is chosen when none is listed.
        Ports.Text = If(b, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames.FirstOrDefault())
        BaudRates.Text = cBaudRate.ToString
    End Sub
End Module
