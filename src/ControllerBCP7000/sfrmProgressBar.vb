''' <summary>
''' Declares the sfrmProgressBar form class, which adds no members here.
''' </summary>
Public Class sfrmProgressBar

End Class
