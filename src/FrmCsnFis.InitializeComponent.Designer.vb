Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCsnFis))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISTAR = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtdurum = New DevExpress.XtraEditors.TextEdit()
        Me.txtsirket = New DevExpress.XtraEditors.CheckEdit()
        Me.CSNFISKARTTIP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISOZKOD3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISOZKOD2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISOZKOD1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISPOZKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISEVRAKNO3 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISEVRAKNO1 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISKARTUNVAN = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISKARTKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISEVRAKNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblcsnkodadi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblcsnkod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISDISKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISORTVADE = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISISYKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISDISTIP = New DevExpress.XtraEditors.BreadCrumbEdit()
        Me.CSNFISSEVNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISGIDERTUT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISGELIRTUT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISMASMER = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISACIKLAMA2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISACIKLAMA3 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISACIKLAMA1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem17 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISVADEERKENORAN = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVADEGUNSAY = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVADEGECORAN = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVADENO = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISVADETIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISVADESURE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem18 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISONAYNOT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISKONTNOT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISHAZNOT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISHAZKOD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISKONTKOD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISONAYKOD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISHAZTAR = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISKONTTAR = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CSNFISONAYTAR = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlGroup15 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem3 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISPESDOVTUTAR = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISPESINATTUT = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISDOVTOP = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISPESDOVTUR = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISPESDOVKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISDOVTAR = New DevExpress.XtraEditors.DateEdit()
        Me.CSNFISDOVKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISDOVKUR = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISDOVTUR = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup17 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup18 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup19 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem45 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl()
        Me.CSNFISPOZISYON2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISTRNTIPI2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CSNFISVIRBANREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISTRNREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRMANTIP2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CSNFISTRNTAR2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRMANKOD2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISKAYNAK2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRMANTIP = New DevExpress.XtraEditors.LookUpEdit()
        Me.CSNFISKASREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISPOZISYON = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISVIRMANKOD = New DevExpress.XtraEditors.ButtonEdit()
        Me.CSNFISBANREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRMANADI2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRCARREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRMANADI = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISMUHREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISCARREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISREFNO2 = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISKAYNAK = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISMFTIP = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISCSFLAG = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRBANREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISGCFLAG = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISTIPI = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISMUHREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISKASREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISCARREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISTRNTIPI = New DevExpress.XtraEditors.CheckEdit()
        Me.CSNFISTRNREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISVIRCARREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISTRNTAR = New DevExpress.XtraEditors.TextEdit()
        Me.CSNFISBANREFNO = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem62 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem64 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem63 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem65 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup20 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup21 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem47 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem48 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem49 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem50 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem66 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem67 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem68 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem69 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem13 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem14 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem15 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem16 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem52 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem4 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem53 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem5 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem55 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem6 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem56 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem7 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem57 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem8 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem58 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem9 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem54 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem10 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem11 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem51 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem70 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem73 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem77 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem76 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem75 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem74 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem72 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem71 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem61 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem80 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem59 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem78 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem60 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem79 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem12 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem19 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.gridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.gridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.portfoyno = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.csnpozisyon = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kendiciro = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CSNFISTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsirket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKARTTIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISOZKOD3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISOZKOD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISOZKOD1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISPOZKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISEVRAKNO3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISEVRAKNO1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKARTUNVAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKARTKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISEVRAKNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblcsnkodadi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblcsnkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.CSNFISDISKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISORTVADE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISISYKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDISTIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISSEVNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISGIDERTUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISGELIRTUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISMASMER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISACIKLAMA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISACIKLAMA3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISACIKLAMA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.CSNFISVADEERKENORAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVADEGUNSAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVADEGECORAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVADENO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVADETIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVADESURE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.CSNFISONAYNOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKONTNOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISHAZNOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISHAZKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKONTKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISONAYKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISHAZTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKONTTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISONAYTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.CSNFISPESDOVTUTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISPESINATTUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVTOP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISPESDOVTUR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISPESDOVKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVTAR.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVKUR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISDOVTUR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl6.SuspendLayout()
        CType(Me.CSNFISPOZISYON2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNTIPI2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRBANREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANTIP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNTAR2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANKOD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKAYNAK2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANTIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKASREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISPOZISYON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISBANREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANADI2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRCARREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRMANADI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISMUHREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISCARREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISREFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKAYNAK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISMFTIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISCSFLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRBANREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISGCFLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISMUHREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISKASREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISCARREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISVIRCARREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISTRNTAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSNFISBANREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.portfoyno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.csnpozisyon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kendiciro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem3, Me.BarLargeButtonItem1, Me.BarLargeButtonItem2, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarSubItem1, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarSubItem2, Me.BarButtonItem2, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15})
        Me.BarManager1.MaxItemId = 21
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem5, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem3, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSubItem2, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem6, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSubItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem2, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem15, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem4, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Kaydet"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Kaydet && Yeni"
        Me.BarButtonItem5.Id = 6
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Sil"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Yazdır"
        Me.BarSubItem2.Id = 15
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Fiş Basımı"
        Me.BarButtonItem2.Id = 16
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Sıralı Kart Basımı"
        Me.BarButtonItem12.Id = 17
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Muacceliyet Sözleşmesi"
        Me.BarButtonItem13.Id = 18
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Fiş Listesi"
        Me.BarButtonItem6.Id = 7
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Detay"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Kayıt Bilgisi"
        Me.BarButtonItem7.Id = 9
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Hareket Detayları"
        Me.BarButtonItem8.Id = 10
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Banka Kartında Döküman"
        Me.BarButtonItem9.Id = 11
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "İlk"
        Me.BarButtonItem14.Id = 19
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Geri"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Id = 3
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Caption = "İleri"
        Me.BarLargeButtonItem2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.BarLargeButtonItem2.Id = 4
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Son"
        Me.BarButtonItem15.Id = 20
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Kapat"
        Me.BarButtonItem4.Id = 5
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(73, 451)
        Me.Bar2.FloatSize = New System.Drawing.Size(46, 29)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11)})
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar2.Text = "Custom 4"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Yeni Satır "
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Satır Sil"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.StandaloneBarDockControl1.IsVertical = True
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(36, 420)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
