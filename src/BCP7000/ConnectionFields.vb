''' <summary>
''' The connection fields that every dialog talking to the terminal shares: the serial ports
''' preselecting MyCOMPort, the baud rate cBaudRate and the password, filled in only when it is
''' memorized.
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
        ' A saved port that is no longer present falls back to the first one listed, and to none
        ' when no port is listed. Setting Text on a drop-down list selects the matching item and
        ' raises SelectedIndexChanged, which writes MyCOMPort, and likewise cBaudRate for a listed
        ' rate; a rate not in the list selects nothing.
        Ports.Text = If(b, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames.FirstOrDefault())
        BaudRates.Text = cBaudRate.ToString
    End Sub
End Module
