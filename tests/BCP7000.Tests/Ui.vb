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

''' <summary>
''' The main window shown as the program starts it, for the tests that run its popup commands.
''' Dispose disposes it and the dialogs' default instances, so each test opens them anew and no
''' finalizer is left to dispose a form when the test domain unloads.
''' </summary>
Public MustInherit Class ProgramWindow
    Implements IDisposable

    Protected ReadOnly Main As New frmMain

    Protected Sub New()
        Main.Show()
    End Sub

    Protected Sub Command(ByVal Name As String)
        Part(Of ToolStripMenuItem)(Main, Name).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dim Forms As Object = Global.BCP7000.My.MyProject.Forms
        For Each Instance In Forms.GetType().GetProperties().Where(Function(P) GetType(Form).IsAssignableFrom(P.PropertyType))
            Instance.SetValue(Forms, Nothing)
        Next
        Main.Dispose()
    End Sub
End Class
