#Region " Imports "

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout


#End Region

Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

End Class
