''' <summary>
''' Raises the events that the user's mouse and keys raise, and reaches a form's private controls.
''' </summary>
Friend Module Ui
    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' A control or component of a form by its name; WithEvents members are properties.
    ''' </summary>
    Public Function Part(Of T)(ByVal Owner As Object, ByVal Name As String) As T
        Return CType(Owner.GetType().GetProperty(Name, Hidden).GetValue(Owner), T)
    End Function

    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        GetType(Control).GetMethod(Method, Hidden).Invoke(Target, {Args})
    End Sub

    Public Sub Press(ByVal Target As Control, Optional ByVal X As Integer = 2, Optional ByVal Y As Integer = 2)
        Raise(Target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, X, Y, 0))
    End Sub

    Public Sub Release(ByVal Target As Control)
        Raise(Target, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    ''' <summary>
    ''' Lets the message loop run for the given time.
    ''' </summary>
    Public Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
