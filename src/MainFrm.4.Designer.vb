Partial Class MainFrm
    Inherits System.Windows.Forms.Form

End Class
