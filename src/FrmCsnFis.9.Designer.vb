Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents gridControl1 As DevExpress.XtraGrid.GridControl
    Private WithEvents gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents gridColumn11 As DevExpress.XtraGrid.Columns.GridColumn

    Private WithEvents CSNFISOZKOD1 As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISOZKOD2 As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISOZKOD3 As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISORTVADE As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISISYKOD As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISMASMER As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents CSNFISDISKOD As DevExpress.XtraEditors.ButtonEdit
End Class
