Partial Class fMain
    Inherits System.Windows.Forms.Form

End Class
