Partial Class frmEstablishment
    Inherits System.Windows.Forms.Form

End Class
