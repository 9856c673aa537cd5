Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        gridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {csnpozisyon, portfoyno, kendiciro})
        gridControl1.Size = New System.Drawing.Size(1232, 420)
        gridControl1.TabIndex = 0
        gridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {gridView1})
        gridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {GridColumn1, gridColumn2, gridColumn3, gridColumn4, gridColumn5, gridColumn6, gridColumn7, gridColumn8, gridColumn9, gridColumn10, gridColumn11, GridColumn12, GridColumn13, GridColumn14, GridColumn15, GridColumn16, GridColumn17, GridColumn18, GridColumn19, GridColumn20, GridColumn21, GridColumn22, GridColumn23, GridColumn24, GridColumn25, GridColumn26, GridColumn27, GridColumn28, GridColumn29, GridColumn30, GridColumn31, GridColumn32, GridColumn33, GridColumn34, GridColumn35, GridColumn36, GridColumn37, GridColumn38, GridColumn39, GridColumn40, GridColumn41, GridColumn42, GridColumn43, GridColumn44, GridColumn45, GridColumn46, GridColumn47, GridColumn48, GridColumn49, GridColumn50, GridColumn51, GridColumn52, GridColumn53, GridColumn54, GridColumn55, GridColumn56, GridColumn57, GridColumn58, GridColumn59})
        gridView1.GridControl = gridControl1
        gridView1.IndicatorWidth = 40
        gridView1.Name = "gridView1"
        gridView1.OptionsNavigation.EnterMoveNextColumn = True
        gridView1.OptionsView.ColumnAutoWidth = False
        gridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        gridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        gridView1.OptionsView.ShowFooter = True
        gridView1.OptionsView.ShowGroupPanel = False
        GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn1.AppearanceHeader.Options.UseFont = True
        GridColumn1.AppearanceHeader.Options.UseForeColor = True
        GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn1.Caption = "Portföy No"
        GridColumn1.ColumnEdit = portfoyno
        GridColumn1.FieldName = "CSNHARCSKOD"
        GridColumn1.Name = "GridColumn1"
        GridColumn1.Visible = True
        GridColumn1.VisibleIndex = 0
        portfoyno.AutoHeight = False
        portfoyno.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        portfoyno.Name = "portfoyno"
        gridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn2.AppearanceHeader.Options.UseFont = True
        gridColumn2.AppearanceHeader.Options.UseForeColor = True
        gridColumn2.AppearanceHeader.Options.UseTextOptions = True
        gridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn2.Caption = "Pozisyon Kodu"
        gridColumn2.ColumnEdit = csnpozisyon
        gridColumn2.FieldName = "CSNHARPOZKOD"
        gridColumn2.Name = "gridColumn2"
        gridColumn2.Visible = True
        gridColumn2.VisibleIndex = 1
        gridColumn2.Width = 127
        csnpozisyon.AutoHeight = False
        csnpozisyon.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        csnpozisyon.Name = "csnpozisyon"
        gridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn3.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn3.AppearanceHeader.Options.UseFont = True
        gridColumn3.AppearanceHeader.Options.UseForeColor = True
        gridColumn3.AppearanceHeader.Options.UseTextOptions = True
        gridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn3.Caption = "Kendi/Ciro"
        gridColumn3.ColumnEdit = kendiciro
        gridColumn3.FieldName = "CSKKENDI"
        gridColumn3.Name = "gridColumn3"
        gridColumn3.Visible = True
        gridColumn3.VisibleIndex = 2
        gridColumn3.Width = 94
        kendiciro.AutoHeight = False
        kendiciro.Name = "kendiciro"
        kendiciro.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        gridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn4.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn4.AppearanceHeader.Options.UseFont = True
        gridColumn4.AppearanceHeader.Options.UseForeColor = True
        gridColumn4.AppearanceHeader.Options.UseTextOptions = True
        gridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn4.Caption = "Asıl Borçlu Kodu"
        gridColumn4.FieldName = "CSKASILKODU"
        gridColumn4.Name = "gridColumn4"
        gridColumn4.Visible = True
        gridColumn4.VisibleIndex = 3
        gridColumn4.Width = 145
        gridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn5.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn5.AppearanceHeader.Options.UseFont = True
        gridColumn5.AppearanceHeader.Options.UseForeColor = True
        gridColumn5.AppearanceHeader.Options.UseTextOptions = True
        gridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn5.Caption = "Asıl Borçlu Adı"
        gridColumn5.FieldName = "CSKASILBORCLU"
        gridColumn5.Name = "gridColumn5"
        gridColumn5.Visible = True
        gridColumn5.VisibleIndex = 4
        gridColumn5.Width = 119
        gridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn6.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn6.AppearanceHeader.Options.UseFont = True
        gridColumn6.AppearanceHeader.Options.UseForeColor = True
        gridColumn6.AppearanceHeader.Options.UseTextOptions = True
        gridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn6.Caption = "Vergi Dairesi"
        gridColumn6.FieldName = "CSKASILVERDAIRE"
        gridColumn6.Name = "gridColumn6"
        gridColumn6.Visible = True
        gridColumn6.VisibleIndex = 5
        gridColumn6.Width = 100
        gridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn7.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn7.AppearanceHeader.Options.UseFont = True
        gridColumn7.AppearanceHeader.Options.UseForeColor = True
        gridColumn7.AppearanceHeader.Options.UseTextOptions = True
        gridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn7.Caption = "Vergi Hesap No"
        gridColumn7.FieldName = "CSKASILVERHESNO"
        gridColumn7.Name = "gridColumn7"
        gridColumn7.Visible = True
        gridColumn7.VisibleIndex = 6
        gridColumn7.Width = 109
        gridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn8.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn8.AppearanceHeader.Options.UseFont = True
        gridColumn8.AppearanceHeader.Options.UseForeColor = True
        gridColumn8.AppearanceHeader.Options.UseTextOptions = True
        gridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn8.Caption = "Tanzim Tarihi"
        gridColumn8.DisplayFormat.FormatString = "d"
        gridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        gridColumn8.FieldName = "CSKTANZIMTAR"
        gridColumn8.Name = "gridColumn8"
        gridColumn8.Visible = True
        gridColumn8.VisibleIndex = 7
        gridColumn8.Width = 107
        gridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn9.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn9.AppearanceHeader.Options.UseFont = True
        gridColumn9.AppearanceHeader.Options.UseForeColor = True
        gridColumn9.AppearanceHeader.Options.UseTextOptions = True
        gridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn9.Caption = "Vade Tarihi"
        gridColumn9.DisplayFormat.FormatString = "d"
        gridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        gridColumn9.FieldName = "CSKVADETAR"
        gridColumn9.Name = "gridColumn9"
        gridColumn9.Visible = True
        gridColumn9.VisibleIndex = 8
        gridColumn9.Width = 101
        gridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn10.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn10.AppearanceHeader.Options.UseFont = True
        gridColumn10.AppearanceHeader.Options.UseForeColor = True
        gridColumn10.AppearanceHeader.Options.UseTextOptions = True
        gridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn10.Caption = "Valör Baş.Tarihi"
        gridColumn10.DisplayFormat.FormatString = "d"
        gridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        gridColumn10.FieldName = "CSKBASVALOR"
        gridColumn10.Name = "gridColumn10"
        gridColumn10.Visible = True
        gridColumn10.VisibleIndex = 9
        gridColumn10.Width = 126
        gridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        gridColumn11.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        gridColumn11.AppearanceHeader.Options.UseFont = True
        gridColumn11.AppearanceHeader.Options.UseForeColor = True
        gridColumn11.AppearanceHeader.Options.UseTextOptions = True
        gridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gridColumn11.Caption = "Valör Bitiş Tar"
        gridColumn11.DisplayFormat.FormatString = "d"
        gridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        gridColumn11.FieldName = "CSKSONVALOR"
        gridColumn11.Name = "gridColumn11"
        gridColumn11.Visible = True
        gridColumn11.VisibleIndex = 10
        gridColumn11.Width = 80
        GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn12.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn12.AppearanceHeader.Options.UseFont = True
        GridColumn12.AppearanceHeader.Options.UseForeColor = True
        GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn12.Caption = "Tutar"
        GridColumn12.DisplayFormat.FormatString = "n2"
        GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn12.FieldName = "CSKTUTAR"
        GridColumn12.Name = "GridColumn12"
        GridColumn12.Visible = True
        GridColumn12.VisibleIndex = 11
        GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn13.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn13.AppearanceHeader.Options.UseFont = True
        GridColumn13.AppearanceHeader.Options.UseForeColor = True
        GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn13.Caption = "Döviz Kodu"
        GridColumn13.FieldName = "CSKDOVKOD"
        GridColumn13.Name = "GridColumn13"
        GridColumn13.Visible = True
        GridColumn13.VisibleIndex = 12
        GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn14.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn14.AppearanceHeader.Options.UseFont = True
        GridColumn14.AppearanceHeader.Options.UseForeColor = True
        GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn14.Caption = "Döviz Türü"
        GridColumn14.FieldName = "CSKDOVTUR"
        GridColumn14.Name = "GridColumn14"
        GridColumn14.Visible = True
        GridColumn14.VisibleIndex = 13
        GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn15.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn15.AppearanceHeader.Options.UseFont = True
        GridColumn15.AppearanceHeader.Options.UseForeColor = True
        GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn15.Caption = "Döviz Tutarı"
        GridColumn15.DisplayFormat.FormatString = "N2"
        GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn15.FieldName = "CSKDOVTUTAR"
        GridColumn15.Name = "GridColumn15"
        GridColumn15.Visible = True
        GridColumn15.VisibleIndex = 14
        GridColumn16.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn16.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn16.AppearanceHeader.Options.UseFont = True
        GridColumn16.AppearanceHeader.Options.UseForeColor = True
        GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn16.Caption = "Dövizli İşlem"
        GridColumn16.FieldName = "CSKDOVTIP"
        GridColumn16.Name = "GridColumn16"
        GridColumn16.Visible = True
        GridColumn16.VisibleIndex = 15
        GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn17.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn17.AppearanceHeader.Options.UseFont = True
        GridColumn17.AppearanceHeader.Options.UseForeColor = True
        GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn17.Caption = "Keşide Yer/Şehir"
        GridColumn17.FieldName = "CSKSEHIR"
        GridColumn17.Name = "GridColumn17"
        GridColumn17.Visible = True
        GridColumn17.VisibleIndex = 16
        GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn18.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn18.AppearanceHeader.Options.UseFont = True
        GridColumn18.AppearanceHeader.Options.UseForeColor = True
        GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn18.Caption = "Banka Hesap Kodu"
        GridColumn18.FieldName = "CSKBANHESKOD"
        GridColumn18.Name = "GridColumn18"
        GridColumn18.Visible = True
        GridColumn18.VisibleIndex = 17
        GridColumn19.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn19.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn19.AppearanceHeader.Options.UseFont = True
        GridColumn19.AppearanceHeader.Options.UseForeColor = True
        GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn19.Caption = "Banka Kodu"
        GridColumn19.FieldName = "CSKBANHESBANKOD"
        GridColumn19.Name = "GridColumn19"
        GridColumn19.Visible = True
        GridColumn19.VisibleIndex = 18
        GridColumn20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn20.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn20.AppearanceHeader.Options.UseFont = True
        GridColumn20.AppearanceHeader.Options.UseForeColor = True
        GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn20.Caption = "Banka Şube Kodu"
        GridColumn20.FieldName = "CSKBANHESSUBKOD"
        GridColumn20.Name = "GridColumn20"
        GridColumn20.Visible = True
        GridColumn20.VisibleIndex = 19
        GridColumn21.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn21.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn21.AppearanceHeader.Options.UseFont = True
        GridColumn21.AppearanceHeader.Options.UseForeColor = True
        GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn21.Caption = "Banka Çek Hesap No"
        GridColumn21.FieldName = "CSKBANCEKHESNO"
        GridColumn21.Name = "GridColumn21"
        GridColumn21.Visible = True
        GridColumn21.VisibleIndex = 20
        GridColumn22.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn22.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn22.AppearanceHeader.Options.UseFont = True
        GridColumn22.AppearanceHeader.Options.UseForeColor = True
        GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn22.Caption = "Banka Çek Seri No"
        GridColumn22.FieldName = "CSKBANCEKSERINO"
        GridColumn22.Name = "GridColumn22"
        GridColumn22.Visible = True
        GridColumn22.VisibleIndex = 21
        GridColumn23.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn23.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn23.AppearanceHeader.Options.UseFont = True
        GridColumn23.AppearanceHeader.Options.UseForeColor = True
        GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn23.Caption = "Banka Çek No"
        GridColumn23.FieldName = "CSKBANCEKNO"
        GridColumn23.Name = "GridColumn23"
        GridColumn23.Visible = True
        GridColumn23.VisibleIndex = 22
        GridColumn24.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn24.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn24.AppearanceHeader.Options.UseFont = True
        GridColumn24.AppearanceHeader.Options.UseForeColor = True
        GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn24.Caption = "Aracı Banka /Şube Adı"
        GridColumn24.FieldName = "CSKARACIBANK"
        GridColumn24.Name = "GridColumn24"
        GridColumn24.Visible = True
        GridColumn24.VisibleIndex = 23
        GridColumn25.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn25.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn25.AppearanceHeader.Options.UseFont = True
        GridColumn25.AppearanceHeader.Options.UseForeColor = True
        GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn25.Caption = "Muhasebe Kodu"
        GridColumn25.FieldName = "CSNHARMUHKODU"
        GridColumn25.Name = "GridColumn25"
        GridColumn25.Visible = True
        GridColumn25.VisibleIndex = 24
        GridColumn26.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn26.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn26.AppearanceHeader.Options.UseFont = True
        GridColumn26.AppearanceHeader.Options.UseForeColor = True
        GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn26.Caption = "Masraf Merkezi"
        GridColumn26.FieldName = "CSNHARMASMER"
        GridColumn26.Name = "GridColumn26"
        GridColumn26.Visible = True
        GridColumn26.VisibleIndex = 25
        GridColumn27.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn27.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn27.AppearanceHeader.Options.UseFont = True
        GridColumn27.AppearanceHeader.Options.UseForeColor = True
        GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn27.Caption = "Özel Kod 1"
        GridColumn27.FieldName = "CSKOZKOD1"
        GridColumn27.Name = "GridColumn27"
        GridColumn27.Visible = True
        GridColumn27.VisibleIndex = 26
        GridColumn28.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn28.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn28.AppearanceHeader.Options.UseFont = True
        GridColumn28.AppearanceHeader.Options.UseForeColor = True
        GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn28.Caption = "Özel Kod 2"
        GridColumn28.FieldName = "CSKOZKOD2"
        GridColumn28.Name = "GridColumn28"
        GridColumn28.Visible = True
        GridColumn28.VisibleIndex = 27
        GridColumn29.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn29.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn29.AppearanceHeader.Options.UseFont = True
        GridColumn29.AppearanceHeader.Options.UseForeColor = True
        GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn29.Caption = "Özel Kod 3"
        GridColumn29.FieldName = "CSKOZKOD3"
        GridColumn29.Name = "GridColumn29"
        GridColumn29.Visible = True
        GridColumn29.VisibleIndex = 28
        GridColumn30.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn30.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn30.AppearanceHeader.Options.UseFont = True
        GridColumn30.AppearanceHeader.Options.UseForeColor = True
        GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn30.Caption = "Özel Kod 4"
        GridColumn30.FieldName = "CSKOZKOD4"
        GridColumn30.Name = "GridColumn30"
        GridColumn30.Visible = True
        GridColumn30.VisibleIndex = 29
        GridColumn31.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn31.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn31.AppearanceHeader.Options.UseFont = True
        GridColumn31.AppearanceHeader.Options.UseForeColor = True
        GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn31.Caption = "Özel Kod 5"
        GridColumn31.FieldName = "CSKOZKOD5"
        GridColumn31.Name = "GridColumn31"
        GridColumn31.Visible = True
        GridColumn31.VisibleIndex = 30
        GridColumn32.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn32.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn32.AppearanceHeader.Options.UseFont = True
        GridColumn32.AppearanceHeader.Options.UseForeColor = True
        GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn32.Caption = "Açıklama 1"
        GridColumn32.FieldName = "CSKACIK1"
        GridColumn32.Name = "GridColumn32"
        GridColumn32.Visible = True
        GridColumn32.VisibleIndex = 31
        GridColumn33.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn33.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn33.AppearanceHeader.Options.UseFont = True
        GridColumn33.AppearanceHeader.Options.UseForeColor = True
        GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn33.Caption = "Açıklama 2"
        GridColumn33.FieldName = "CSKACIK2"
        GridColumn33.Name = "GridColumn33"
        GridColumn33.Visible = True
        GridColumn33.VisibleIndex = 32
        GridColumn34.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn34.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn34.AppearanceHeader.Options.UseFont = True
        GridColumn34.AppearanceHeader.Options.UseForeColor = True
        GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn34.Caption = "Açıklama 3"
        GridColumn34.FieldName = "CSKACIK3"
        GridColumn34.Name = "GridColumn34"
        GridColumn34.Visible = True
        GridColumn34.VisibleIndex = 33
        GridColumn35.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn35.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn35.AppearanceHeader.Options.UseFont = True
        GridColumn35.AppearanceHeader.Options.UseForeColor = True
        GridColumn35.AppearanceHeader.Options.UseTextOptions = True
        GridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn35.Caption = "Açıklama 4"
        GridColumn35.FieldName = "CSKACIK4"
        GridColumn35.Name = "GridColumn35"
        GridColumn35.Visible = True
        GridColumn35.VisibleIndex = 34
        GridColumn36.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn36.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn36.AppearanceHeader.Options.UseFont = True
        GridColumn36.AppearanceHeader.Options.UseForeColor = True
        GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn36.Caption = "Açıklama 5"
        GridColumn36.FieldName = "CSKACIK5"
        GridColumn36.Name = "GridColumn36"
        GridColumn36.Visible = True
        GridColumn36.VisibleIndex = 35
        GridColumn37.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn37.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn37.AppearanceHeader.Options.UseFont = True
        GridColumn37.AppearanceHeader.Options.UseForeColor = True
        GridColumn37.AppearanceHeader.Options.UseTextOptions = True
        GridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn37.Caption = "Pul Tutarı"
        GridColumn37.FieldName = "CSKPULTUTAR"
        GridColumn37.Name = "GridColumn37"
        GridColumn37.Visible = True
        GridColumn37.VisibleIndex = 36
        GridColumn38.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn38.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn38.AppearanceHeader.Options.UseFont = True
        GridColumn38.AppearanceHeader.Options.UseForeColor = True
        GridColumn38.AppearanceHeader.Options.UseTextOptions = True
        GridColumn38.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn38.Caption = "Banka Takip No"
        GridColumn38.FieldName = "CSKBANTAKIPNO"
        GridColumn38.Name = "GridColumn38"
        GridColumn38.Visible = True
        GridColumn38.VisibleIndex = 37
        GridColumn39.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn39.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn39.AppearanceHeader.Options.UseFont = True
        GridColumn39.AppearanceHeader.Options.UseForeColor = True
        GridColumn39.AppearanceHeader.Options.UseTextOptions = True
        GridColumn39.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn39.Caption = "Yetkili Mahkeme"
        GridColumn39.FieldName = "CSKMAHKEME"
        GridColumn39.Name = "GridColumn39"
        GridColumn39.Visible = True
        GridColumn39.VisibleIndex = 38
        GridColumn40.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn40.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn40.AppearanceHeader.Options.UseFont = True
        GridColumn40.AppearanceHeader.Options.UseForeColor = True
        GridColumn40.AppearanceHeader.Options.UseTextOptions = True
        GridColumn40.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn40.Caption = "Düzenleme Adresi 1"
        GridColumn40.FieldName = "CSKDUZADRES1"
        GridColumn40.Name = "GridColumn40"
        GridColumn40.Visible = True
        GridColumn40.VisibleIndex = 39
        GridColumn41.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn41.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn41.AppearanceHeader.Options.UseFont = True
        GridColumn41.AppearanceHeader.Options.UseForeColor = True
        GridColumn41.AppearanceHeader.Options.UseTextOptions = True
        GridColumn41.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn41.Caption = "Düzenleme Adresi 2"
        GridColumn41.FieldName = "CSKDUZADRES2"
        GridColumn41.Name = "GridColumn41"
        GridColumn41.Visible = True
        GridColumn41.VisibleIndex = 40
        GridColumn42.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn42.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn42.AppearanceHeader.Options.UseFont = True
        GridColumn42.AppearanceHeader.Options.UseForeColor = True
        GridColumn42.AppearanceHeader.Options.UseTextOptions = True
        GridColumn42.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn42.Caption = "Düzenleme Adresi 3"
        GridColumn42.FieldName = "CSKDUZADRES3"
        GridColumn42.Name = "GridColumn42"
        GridColumn42.Visible = True
        GridColumn42.VisibleIndex = 41
        GridColumn43.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn43.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn43.AppearanceHeader.Options.UseFont = True
        GridColumn43.AppearanceHeader.Options.UseForeColor = True
        GridColumn43.AppearanceHeader.Options.UseTextOptions = True
        GridColumn43.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn43.Caption = "Düzenleme Ülkesi"
        GridColumn43.FieldName = "CSKDUZULKE"
        GridColumn43.Name = "GridColumn43"
        GridColumn43.Visible = True
        GridColumn43.VisibleIndex = 42
        GridColumn44.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn44.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn44.AppearanceHeader.Options.UseFont = True
        GridColumn44.AppearanceHeader.Options.UseForeColor = True
        GridColumn44.AppearanceHeader.Options.UseTextOptions = True
        GridColumn44.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn44.Caption = "Düzenleme İli"
        GridColumn44.FieldName = "CSKDUZIL"
        GridColumn44.Name = "GridColumn44"
        GridColumn44.Visible = True
        GridColumn44.VisibleIndex = 43
        GridColumn45.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn45.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn45.AppearanceHeader.Options.UseFont = True
        GridColumn45.AppearanceHeader.Options.UseForeColor = True
        GridColumn45.AppearanceHeader.Options.UseTextOptions = True
        GridColumn45.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn45.Caption = "Dzüenleme İlçesi"
        GridColumn45.FieldName = "CSKDUZILCE"
        GridColumn45.Name = "GridColumn45"
        GridColumn45.Visible = True
        GridColumn45.VisibleIndex = 44
        GridColumn46.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn46.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn46.AppearanceHeader.Options.UseFont = True
        GridColumn46.AppearanceHeader.Options.UseForeColor = True
        GridColumn46.AppearanceHeader.Options.UseTextOptions = True
        GridColumn46.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn46.Caption = "Kefil Kodu 1"
        GridColumn46.FieldName = "CSKKEFILKODU1"
        GridColumn46.Name = "GridColumn46"
        GridColumn46.Visible = True
        GridColumn46.VisibleIndex = 45
        GridColumn47.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn47.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn47.AppearanceHeader.Options.UseFont = True
        GridColumn47.AppearanceHeader.Options.UseForeColor = True
        GridColumn47.AppearanceHeader.Options.UseTextOptions = True
        GridColumn47.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn47.Caption = "Kefil Kodu 2"
        GridColumn47.FieldName = "CSKKEFILKODU2"
        GridColumn47.Name = "GridColumn47"
        GridColumn47.Visible = True
        GridColumn47.VisibleIndex = 46
        GridColumn48.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn48.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn48.AppearanceHeader.Options.UseFont = True
        GridColumn48.AppearanceHeader.Options.UseForeColor = True
        GridColumn48.AppearanceHeader.Options.UseTextOptions = True
        GridColumn48.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn48.Caption = "Kefil Kodu 3"
        GridColumn48.FieldName = "CSKKEFILKODU3"
        GridColumn48.Name = "GridColumn48"
        GridColumn48.Visible = True
        GridColumn48.VisibleIndex = 47
        GridColumn49.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn49.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn49.AppearanceHeader.Options.UseFont = True
        GridColumn49.AppearanceHeader.Options.UseForeColor = True
        GridColumn49.AppearanceHeader.Options.UseTextOptions = True
        GridColumn49.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn49.Caption = "Kefil Kodu 4"
        GridColumn49.FieldName = "CSKKEFILKODU4"
        GridColumn49.Name = "GridColumn49"
        GridColumn49.Visible = True
        GridColumn49.VisibleIndex = 48
        GridColumn50.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn50.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn50.AppearanceHeader.Options.UseFont = True
        GridColumn50.AppearanceHeader.Options.UseForeColor = True
        GridColumn50.AppearanceHeader.Options.UseTextOptions = True
        GridColumn50.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn50.Caption = "Kefil Kodu 5"
        GridColumn50.FieldName = "CSKKEFILKODU5"
        GridColumn50.Name = "GridColumn50"
        GridColumn50.Visible = True
        GridColumn50.VisibleIndex = 49
        GridColumn51.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn51.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn51.AppearanceHeader.Options.UseFont = True
        GridColumn51.AppearanceHeader.Options.UseForeColor = True
        GridColumn51.AppearanceHeader.Options.UseTextOptions = True
        GridColumn51.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn51.Caption = "Barkod Kodu"
        GridColumn51.FieldName = "CSKBARKOD"
        GridColumn51.Name = "GridColumn51"
        GridColumn51.Visible = True
        GridColumn51.VisibleIndex = 50
        GridColumn52.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn52.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn52.AppearanceHeader.Options.UseFont = True
        GridColumn52.AppearanceHeader.Options.UseForeColor = True
        GridColumn52.AppearanceHeader.Options.UseTextOptions = True
        GridColumn52.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn52.Caption = "Döviz Kuru"
        GridColumn52.Name = "GridColumn52"
        GridColumn53.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn53.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn53.AppearanceHeader.Options.UseFont = True
        GridColumn53.AppearanceHeader.Options.UseForeColor = True
        GridColumn53.AppearanceHeader.Options.UseTextOptions = True
        GridColumn53.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn53.Caption = "Banka İBAN No"
        GridColumn53.FieldName = "CSKBANIBANNO"
        GridColumn53.Name = "GridColumn53"
        GridColumn53.Visible = True
        GridColumn53.VisibleIndex = 51
        GridColumn54.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn54.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn54.AppearanceHeader.Options.UseFont = True
        GridColumn54.AppearanceHeader.Options.UseForeColor = True
        GridColumn54.AppearanceHeader.Options.UseTextOptions = True
        GridColumn54.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn54.Caption = "TC Kimlik No"
        GridColumn54.FieldName = "CSKASILTCKIMLIKNO"
        GridColumn54.Name = "GridColumn54"
        GridColumn54.Visible = True
        GridColumn54.VisibleIndex = 52
        GridColumn55.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        GridColumn55.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        GridColumn55.AppearanceHeader.Options.UseFont = True
        GridColumn55.AppearanceHeader.Options.UseForeColor = True
        GridColumn55.AppearanceHeader.Options.UseTextOptions = True
        GridColumn55.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn55.Caption = "Dış Ti. Dosya Kodu"
        GridColumn55.Name = "GridColumn55"
        GridColumn56.Caption = "GridColumn56"
        GridColumn56.FieldName = "CSNHARSIRANO"
        GridColumn56.Name = "GridColumn56"
        GridColumn57.Caption = "GridColumn57"
        GridColumn57.Name = "GridColumn57"
        GridColumn58.Caption = "GridColumn58"
        GridColumn58.Name = "GridColumn58"
        GridColumn59.Caption = "GridColumn59"
        GridColumn59.Name = "GridColumn59"
        XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        XtraTabControl3.Location = New System.Drawing.Point(0, 207)
        XtraTabControl3.Name = "XtraTabControl3"
        XtraTabControl3.SelectedTabPage = XtraTabPage5
        XtraTabControl3.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        XtraTabControl3.Size = New System.Drawing.Size(1270, 422)
        XtraTabControl3.TabIndex = 20
        XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {XtraTabPage5})
        XtraTabPage5.Controls.Add(gridControl1)
        XtraTabPage5.Controls.Add(StandaloneBarDockControl1)
        XtraTabPage5.Name = "XtraTabPage5"
        XtraTabPage5.Size = New System.Drawing.Size(1268, 420)
        XtraTabPage5.Text = "XtraTabPage5"
        '
        'frm_csnfis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1270, 629)
        Me.Controls.Add(XtraTabControl3)
        Me.Controls.Add(XtraTabControl1)
        Me.Controls.Add(barDockControlLeft)
        Me.Controls.Add(barDockControlRight)
        Me.Controls.Add(barDockControlBottom)
        Me.Controls.Add(barDockControlTop)
        Me.Name = "frm_csnfis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Müşteri Çek Senet Fişi"
        CType(BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl1.ResumeLayout(False)
        XtraTabPage1.ResumeLayout(False)
        CType(LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        LayoutControl1.ResumeLayout(False)
        CType(CSNFISTAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtdurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtsirket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISKARTTIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISOZKOD3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISOZKOD2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISOZKOD1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISPOZKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISEVRAKNO3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISEVRAKNO1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISKARTUNVAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISKARTKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISEVRAKNO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblcsnkodadi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblcsnkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabPage2.ResumeLayout(False)
        CType(LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        LayoutControl2.ResumeLayout(False)
        CType(CSNFISDISKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISORTVADE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISISYKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISDISTIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISSEVNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISGIDERTUT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISGELIRTUT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISMASMER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISACIKLAMA2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISACIKLAMA3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CSNFISACIKLAMA1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
