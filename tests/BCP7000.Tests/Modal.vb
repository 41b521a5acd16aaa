''' <summary>
''' Answers the modal boxes that the code under test opens. A WinForms timer on the test's thread
''' ticks inside their modal loop: a message box is answered with the button Reply names (else
''' OK) and its text kept in Messages; any other modal form goes to Answer once.
''' </summary>
Friend Class Modal
    Implements IDisposable

    Private WithEvents Clock As New Timer With {.Interval = 100}
    Private ReadOnly Answer As Action(Of Form)
    Private ReadOnly Reply As String
    Private ReadOnly Answered As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(Optional ByVal Answer As Action(Of Form) = Nothing, Optional ByVal Reply As String = "OK")
        Me.Answer = Answer
        Me.Reply = Reply
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not F.Modal OrElse Not F.Visible OrElse Not Answered.Add(F) Then Continue For
            Dim Text = F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If Text IsNot Nothing Then
                Messages.Add(CStr(Text.GetValue(F)).Trim())
                If Not Press(F, Reply) Then Press(F, "OK")
            ElseIf Answer IsNot Nothing Then
                Answer(F)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button of Owner whose caption is Caption.
    ''' </summary>
    Public Shared Function Press(ByVal Owner As Control, ByVal Caption As String) As Boolean
        For Each C As Control In Owner.Controls
            If TypeOf C Is Button AndAlso C.Text = Caption Then
                CType(C, Button).PerformClick()
                Return True
            End If
            If Press(C, Caption) Then Return True
        Next
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
