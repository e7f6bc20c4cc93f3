Partial Class frmPointnameSetting
    Inherits System.Windows.Forms.Form

End Class
