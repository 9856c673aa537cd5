<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListCsnKart
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmListCsnKart))
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnYenile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYazdir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.cskkartgroup = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FiltreGroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.filtreTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.vadeBaslangicLabel = New DevExpress.XtraEditors.LabelControl()
        Me.vadeBaslangicEdit = New DevExpress.XtraEditors.DateEdit()
        Me.vadeBitisLabel = New DevExpress.XtraEditors.LabelControl()
        Me.vadeBitisEdit = New DevExpress.XtraEditors.DateEdit()
        Me.pozisyonLabel = New DevExpress.XtraEditors.LabelControl()
        Me.pozisyonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.filtreleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.temizleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cskkartgroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiltreGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FiltreGroupControl.SuspendLayout()
        Me.filtreTableLayout.SuspendLayout()
        CType(Me.vadeBaslangicEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vadeBaslangicEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vadeBitisEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vadeBitisEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pozisyonEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnYenile, Me.btnDisaVer, Me.btnKapat, Me.btnYazdir})
        Me.BarManager1.MaxItemId = 4
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYenile, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYazdir, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDisaVer, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.DrawSizeGrip = True
        Me.Bar1.Text = "Tools"
        '
        'btnYenile
        '
        Me.btnYenile.Caption = "Yenile"
        Me.btnYenile.Id = 0
        Me.btnYenile.ImageOptions.Image = CType(resources.GetObject("btnYenile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnYenile.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnYenile.Name = "btnYenile"
        '
        'btnYazdir
        '
        Me.btnYazdir.Caption = "Yazdır"
        Me.btnYazdir.Id = 3
        Me.btnYazdir.ImageOptions.Image = CType(resources.GetObject("btnYazdir.ImageOptions.Image"), System.Drawing.Image)
        Me.btnYazdir.Name = "btnYazdir"
        '
        'btnDisaVer
        '
        Me.btnDisaVer.Caption = "Dışa Ver"
        Me.btnDisaVer.Id = 1
        Me.btnDisaVer.ImageOptions.Image = CType(resources.GetObject("btnDisaVer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDisaVer.Name = "btnDisaVer"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1259, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 572)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1259, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 544)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1259, 28)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 544)
        '
        'cskkartgroup
        '
        Me.cskkartgroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cskkartgroup.Location = New System.Drawing.Point(2, 2)
        Me.cskkartgroup.Name = "cskkartgroup"
        Me.cskkartgroup.Properties.Columns = 5
        Me.cskkartgroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Tümü"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Müşteri Çek Kartı"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Firma Çek Kartı"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Müşteri Senet Kartı"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Firma Senet Kartı")})
        Me.cskkartgroup.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Column
        Me.cskkartgroup.Size = New System.Drawing.Size(1255, 42)
        Me.cskkartgroup.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SplitContainerControl1)
        Me.GroupControl1.Controls.Add(Me.FiltreGroupControl)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 74)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1259, 498)
        Me.GroupControl1.TabIndex = 1
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 60)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1255, 436)
        Me.SplitContainerControl1.SplitterPosition = 218
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1255, 218)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn52, Me.GridColumn53})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Portföy No"
        Me.GridColumn1.FieldName = "CSKPORTFOYNO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tanzim Tarihi"
        Me.GridColumn2.DisplayFormat.FormatString = "d"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "CSKTANZIMTAR"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Vade Tarihi"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "CSKVADETAR"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tutar"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "CSKTUTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Döviz Tipi"
        Me.GridColumn5.FieldName = "CSKDOVTIP"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Döviz Kodu"
        Me.GridColumn6.FieldName = "CSKDOVKOD"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Döviz Turu"
        Me.GridColumn7.FieldName = "CSKDOVTUR"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Döviz Tutarı"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "CSKDOVTUTAR"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "İlk Veren Kodu"
        Me.GridColumn9.FieldName = "CSKILKVERKODU"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "İlk Veren Ünvanı"
        Me.GridColumn10.FieldName = "CSKILKVERADI"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Asıl Borçlu Ünvanı"
        Me.GridColumn11.FieldName = "CSKASILBORCLU"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Son Kart Tipi"
        Me.GridColumn12.FieldName = "CSKSONVERTIP"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Son Veren Kodu"
        Me.GridColumn13.FieldName = "CSKSONVERKODU"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Son Veren Adı"
        Me.GridColumn14.FieldName = "CSKSONVERADI"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Banka Hesap Kodu"
        Me.GridColumn15.FieldName = "CSKBANHESKOD"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 14
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Banka Kodu"
        Me.GridColumn16.FieldName = "CSKBANHESBANKOD"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 15
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Şube Kodu"
        Me.GridColumn17.FieldName = "CSKBANHESSUBKOD"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 16
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Hesap No"
        Me.GridColumn18.FieldName = "CSKBANCEKHESNO"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 17
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Çek No"
        Me.GridColumn19.FieldName = "CSKBANCEKNO"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 18
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Son Pozisyon Kodu"
        Me.GridColumn20.FieldName = "CSKSONHARPOZKOD"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 19
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Özel Kod 1"
        Me.GridColumn21.FieldName = "CSKOZKOD1"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 20
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Özel Kod 2"
        Me.GridColumn22.FieldName = "CSKOZKOD2"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 21
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Özel Kod 3"
        Me.GridColumn23.FieldName = "CSKOZKOD3"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 22
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Özel Kod 4"
        Me.GridColumn24.FieldName = "CSKOZKOD4"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 23
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Özel Kod 5"
        Me.GridColumn25.FieldName = "CSKOZKOD5"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 24
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Son Giriş/Çıkış Flag"
        Me.GridColumn26.FieldName = "CSKSONHARGCFLAG"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 25
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Son Hareket Pozisyon Kodu"
        Me.GridColumn27.FieldName = "CSKSONHARPOZKOD"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 26
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Son Hareket Kart Tipi"
        Me.GridColumn28.FieldName = "CSKSONHARKARTTIP"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 27
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Son Hareket Kart Kodu"
        Me.GridColumn29.FieldName = "CSKSONHARKARTKOD"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 28
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Devir Flag"
        Me.GridColumn30.FieldName = "CSKDEVIRFLAG"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 29
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Son Hareket Tarihi"
        Me.GridColumn52.DisplayFormat.FormatString = "d"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn52.FieldName = "CSKSONHARTAR"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 30
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "İlk Hareket Tarihi"
        Me.GridColumn53.DisplayFormat.FormatString = "d"
        Me.GridColumn53.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn53.FieldName = "CSKILKHARTAR"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 31
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1255, 208)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Tarih"
        Me.GridColumn31.FieldName = "CSNHARTAR"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Referans No"
        Me.GridColumn32.FieldName = "CSNHARREFNO"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 1
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Hareket Tipi"
        Me.GridColumn33.FieldName = "CSNHARTIPI"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 2
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Çek/Senet"
        Me.GridColumn34.FieldName = "CSNHARCSFLAG"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 3
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Müşteri/Firma"
        Me.GridColumn35.FieldName = "CSNHARMFTIP"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 4
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Giriş/Çıkış Flag"
        Me.GridColumn36.FieldName = "CSNHARGCFLAG"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 5
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Kart Tipi"
        Me.GridColumn37.FieldName = "CSNHARKARTTIP"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 6
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Kart Kodu"
        Me.GridColumn38.FieldName = "CSNHARKARTKOD"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 7
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Kart Ünvanı"
        Me.GridColumn39.FieldName = "CSNHARKARTUNVAN"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 8
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Portföy No"
        Me.GridColumn40.FieldName = "CSNHARCSKOD"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 9
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Pozisyon Kodu"
        Me.GridColumn41.FieldName = "CSNHARPOZKOD"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 10
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Vade Tarihi"
        Me.GridColumn42.DisplayFormat.FormatString = "d"
        Me.GridColumn42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn42.FieldName = "CSNHARVADETAR"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 11
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Tutar"
        Me.GridColumn43.DisplayFormat.FormatString = "n2"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.FieldName = "CSNHARTUTAR"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 12
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Döviz Tipi"
        Me.GridColumn44.FieldName = "CSNHARDOVTIP"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 13
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Döviz Kodu"
        Me.GridColumn45.FieldName = "CSNHARDOVKOD"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 14
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Döviz Türü"
        Me.GridColumn46.FieldName = "CSNHARDOVTUR"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 15
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Döviz Tutarı"
        Me.GridColumn47.DisplayFormat.FormatString = "n2"
        Me.GridColumn47.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn47.FieldName = "CSNHARDOVTUTAR"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 16
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Masraf Merkezi"
        Me.GridColumn48.FieldName = "CSNHARMASMER"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 17
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Virman Kart Tipi"
        Me.GridColumn49.FieldName = "CSNHARVIRMANTIP"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 18
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Virman Kart Kodu"
        Me.GridColumn50.FieldName = "CSNHARVIRMANKOD"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 19
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Virman Kart Adı"
        Me.GridColumn51.FieldName = "CSNHARVIRMANADI"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 20
        '
        'FiltreGroupControl
        '
        Me.FiltreGroupControl.Controls.Add(Me.filtreTableLayout)
        Me.FiltreGroupControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.FiltreGroupControl.Location = New System.Drawing.Point(2, 2)
        Me.FiltreGroupControl.Name = "FiltreGroupControl"
        Me.FiltreGroupControl.Padding = New System.Windows.Forms.Padding(8, 3, 8, 5)
        Me.FiltreGroupControl.ShowCaption = False
        Me.FiltreGroupControl.Size = New System.Drawing.Size(1255, 58)
        Me.FiltreGroupControl.TabIndex = 0
        '
        'filtreTableLayout
        '
        Me.filtreTableLayout.ColumnCount = 9
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 420.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.filtreTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.filtreTableLayout.Controls.Add(Me.vadeBaslangicLabel, 0, 0)
        Me.filtreTableLayout.Controls.Add(Me.vadeBaslangicEdit, 1, 0)
        Me.filtreTableLayout.Controls.Add(Me.vadeBitisLabel, 2, 0)
        Me.filtreTableLayout.Controls.Add(Me.vadeBitisEdit, 3, 0)
        Me.filtreTableLayout.Controls.Add(Me.pozisyonLabel, 4, 0)
        Me.filtreTableLayout.Controls.Add(Me.pozisyonEdit, 5, 0)
        Me.filtreTableLayout.Controls.Add(Me.filtreleButton, 7, 0)
        Me.filtreTableLayout.Controls.Add(Me.temizleButton, 8, 0)
        Me.filtreTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filtreTableLayout.Location = New System.Drawing.Point(10, 5)
        Me.filtreTableLayout.Name = "filtreTableLayout"
        Me.filtreTableLayout.Padding = New System.Windows.Forms.Padding(6, 7, 6, 4)
        Me.filtreTableLayout.RowCount = 1
        Me.filtreTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.filtreTableLayout.Size = New System.Drawing.Size(1235, 46)
        Me.filtreTableLayout.TabIndex = 0
        '
        'vadeBaslangicLabel
        '
        Me.vadeBaslangicLabel.Appearance.Options.UseTextOptions = True
        Me.vadeBaslangicLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.vadeBaslangicLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.vadeBaslangicLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vadeBaslangicLabel.Location = New System.Drawing.Point(9, 10)
        Me.vadeBaslangicLabel.Name = "vadeBaslangicLabel"
        Me.vadeBaslangicLabel.Size = New System.Drawing.Size(66, 29)
        Me.vadeBaslangicLabel.TabIndex = 0
        Me.vadeBaslangicLabel.Text = "İlk Vade"
        '
        'vadeBaslangicEdit
        '
        Me.vadeBaslangicEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vadeBaslangicEdit.EditValue = Nothing
        Me.vadeBaslangicEdit.Location = New System.Drawing.Point(81, 10)
        Me.vadeBaslangicEdit.Name = "vadeBaslangicEdit"
        Me.vadeBaslangicEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vadeBaslangicEdit.Properties.AutoHeight = False
        Me.vadeBaslangicEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vadeBaslangicEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vadeBaslangicEdit.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.vadeBaslangicEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.vadeBaslangicEdit.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        Me.vadeBaslangicEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.vadeBaslangicEdit.Properties.Mask.EditMask = "dd.MM.yyyy"
        Me.vadeBaslangicEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.vadeBaslangicEdit.Properties.NullValuePrompt = "İlk vade tarihini seçin"
        Me.vadeBaslangicEdit.Size = New System.Drawing.Size(134, 29)
        Me.vadeBaslangicEdit.TabIndex = 1
        '
        'vadeBitisLabel
        '
        Me.vadeBitisLabel.Appearance.Options.UseTextOptions = True
        Me.vadeBitisLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.vadeBitisLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.vadeBitisLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vadeBitisLabel.Location = New System.Drawing.Point(221, 10)
        Me.vadeBitisLabel.Name = "vadeBitisLabel"
        Me.vadeBitisLabel.Size = New System.Drawing.Size(58, 29)
        Me.vadeBitisLabel.TabIndex = 2
        Me.vadeBitisLabel.Text = "Son Vade"
        '
        'vadeBitisEdit
        '
        Me.vadeBitisEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vadeBitisEdit.EditValue = Nothing
        Me.vadeBitisEdit.Location = New System.Drawing.Point(285, 10)
        Me.vadeBitisEdit.Name = "vadeBitisEdit"
        Me.vadeBitisEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.vadeBitisEdit.Properties.AutoHeight = False
        Me.vadeBitisEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vadeBitisEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vadeBitisEdit.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.vadeBitisEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.vadeBitisEdit.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        Me.vadeBitisEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.vadeBitisEdit.Properties.Mask.EditMask = "dd.MM.yyyy"
        Me.vadeBitisEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.vadeBitisEdit.Properties.NullValuePrompt = "Son vade tarihini seçin"
        Me.vadeBitisEdit.Size = New System.Drawing.Size(134, 29)
        Me.vadeBitisEdit.TabIndex = 3
        '
        'pozisyonLabel
        '
        Me.pozisyonLabel.Appearance.Options.UseTextOptions = True
        Me.pozisyonLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.pozisyonLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.pozisyonLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pozisyonLabel.Location = New System.Drawing.Point(425, 10)
        Me.pozisyonLabel.Name = "pozisyonLabel"
        Me.pozisyonLabel.Size = New System.Drawing.Size(58, 29)
        Me.pozisyonLabel.TabIndex = 4
        Me.pozisyonLabel.Text = "Pozisyon"
        '
        'pozisyonEdit
        '
        Me.pozisyonEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pozisyonEdit.Location = New System.Drawing.Point(489, 10)
        Me.pozisyonEdit.Name = "pozisyonEdit"
        Me.pozisyonEdit.Properties.AutoHeight = False
        Me.pozisyonEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.pozisyonEdit.Properties.NullValuePrompt = "Tüm pozisyonlar"
        Me.pozisyonEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.pozisyonEdit.Size = New System.Drawing.Size(414, 29)
        Me.pozisyonEdit.TabIndex = 5
        '
        'filtreleButton
        '
        Me.filtreleButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.filtreleButton.Appearance.Options.UseFont = True
        Me.filtreleButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filtreleButton.Location = New System.Drawing.Point(1031, 10)
        Me.filtreleButton.Margin = New System.Windows.Forms.Padding(8, 3, 4, 3)
        Me.filtreleButton.Name = "filtreleButton"
        Me.filtreleButton.Size = New System.Drawing.Size(98, 29)
        Me.filtreleButton.TabIndex = 6
        Me.filtreleButton.Text = "Filtrele"
        '
        'temizleButton
        '
        Me.temizleButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.temizleButton.Location = New System.Drawing.Point(1137, 10)
        Me.temizleButton.Margin = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.temizleButton.Name = "temizleButton"
        Me.temizleButton.Size = New System.Drawing.Size(92, 29)
        Me.temizleButton.TabIndex = 7
        Me.temizleButton.Text = "Temizle"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cskkartgroup)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 28)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(1259, 46)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'FrmListCsnKart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 572)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmListCsnKart.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmListCsnKart"
        Me.Text = "Çek / Senet Kart Listesi"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cskkartgroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiltreGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FiltreGroupControl.ResumeLayout(False)
        Me.filtreTableLayout.ResumeLayout(False)
        Me.filtreTableLayout.PerformLayout()
        CType(Me.vadeBaslangicEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vadeBaslangicEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vadeBitisEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vadeBitisEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pozisyonEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FiltreGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents filtreTableLayout As TableLayoutPanel
    Friend WithEvents vadeBaslangicLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vadeBaslangicEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents vadeBitisLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vadeBitisEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents pozisyonLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pozisyonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents filtreleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents temizleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cskkartgroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnYenile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnYazdir As DevExpress.XtraBars.BarButtonItem
End Class
