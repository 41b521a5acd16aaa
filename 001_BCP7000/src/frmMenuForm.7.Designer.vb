Partial Class frmMenuForm
    Inherits System.Windows.Forms.Form

End Class
