''' <summary>
''' Answers the modal boxes that the code under test opens. A WinForms timer on the test's thread
''' ticks inside their modal loop and posts the answer to each new modal form, so an answer may open
''' further boxes: a message box is answered with the button Reply names (else Yes, else OK) and
''' its text kept in Messages; any other modal form goes to Answer.
''' </summary>
Friend Class Modal
    Implements IDisposable

    Private WithEvents Clock As New Timer With {.Interval = 100}
    Private ReadOnly Answer As Action(Of Form)
    Private ReadOnly Reply As String
    Private ReadOnly Answered As New HashSet(Of Form)
    Private Failure As Exception
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(Optional ByVal Answer As Action(Of Form) = Nothing, Optional ByVal Reply As String = "Yes")
        Me.Answer = Answer
        Me.Reply = Reply
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If F.Modal AndAlso F.Visible AndAlso Answered.Add(F) Then
                ' A dialog's default instance opens again later, and is answered again then.
                AddHandler F.FormClosed, Sub() Answered.Remove(F)
                F.BeginInvoke(New Action(Of Form)(AddressOf Handle), F)
            End If
        Next
    End Sub

    Private Sub Handle(ByVal F As Form)
        Dim Text = F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Text IsNot Nothing Then
            Messages.Add(CStr(Text.GetValue(F)).Trim())
            If Not Press(F, Reply) AndAlso Not Press(F, "Yes") Then Press(F, "OK")
        ElseIf Answer IsNot Nothing Then
            ' A failed answer closes its form, so the test goes on and reports the failure.
            Try
                Answer(F)
            Catch Ex As Exception
                If Failure Is Nothing Then Failure = Ex
                F.Close()
            End Try
        End If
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

    ''' <summary>
    ''' An answer for a file or folder dialog: types Path as the file name and confirms.
    ''' </summary>
    Public Shared Function Choose(ByVal Path As String) As Action(Of Form)
        Return Sub(F)
                   ' Mono's file dialog deadlocks when it closes while it still lists the folder.
                   Pump(500)
                   Dim Name = F.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(C) C.DropDownStyle <> ComboBoxStyle.DropDownList)
                   If Name IsNot Nothing Then Name.Text = Path
                   If Not Press(F, "Save") AndAlso Not Press(F, "Open") Then Press(F, "OK")
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
        If Failure IsNot Nothing Then Throw New Exception("An answer to a modal form failed.", Failure)
    End Sub
End Class
