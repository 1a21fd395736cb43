Partial Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

End Class
