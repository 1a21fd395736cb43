Partial Class frmEditSaacxp
    Inherits System.Windows.Forms.Form

End Class
