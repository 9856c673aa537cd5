Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

End Class
