Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
