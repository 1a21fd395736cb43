Partial Class frmPermisoUser
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmdCerrar As System.Windows.Forms.Button
    Friend WithEvents cmbUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkArchivo As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Arc_ActPrecios As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Mes_CambiarMes As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Mes As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_CxP_Recalcular As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_CxP As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_CxC_Recalcular As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_CxC As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Com_ActCompras As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Com As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Inv_Importar As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Inv_Exportar As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Inv_TomaInventario As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Inv_Ajuste As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Inventario As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Vta_RecalcularNotas As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Pro_Ventas As System.Windows.Forms.CheckBox
    Friend WithEvents chkProcesos As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Arc_ControlUsuario As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Arc_Conexiones As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Arc_ImportarExportar As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_Far_ReposicionAnual As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_Far_ProductosLotes As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_Farmacia As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_CostoExisten As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_ListadoProd As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_MovUnidades As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_ReposicionInvQ As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_ReposicionInv As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inventario As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Com_TransaccionesPen As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Com_ProductosCompra As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Com_ComprasNotas As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Compras As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Vta_ResumenGerencial As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Vta_FormasPago As System.Windows.Forms.CheckBox
End Class
