Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        CSNFISDOVTAR.Properties.EditFormat.FormatString = ""
        CSNFISDOVTAR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        CSNFISDOVTAR.Properties.Mask.EditMask = ""
        CSNFISDOVTAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        CSNFISDOVTAR.Size = New System.Drawing.Size(130, 20)
        CSNFISDOVTAR.StyleController = LayoutControl5
        CSNFISDOVTAR.TabIndex = 0
        CSNFISDOVKOD.EnterMoveNextControl = True
        CSNFISDOVKOD.Location = New System.Drawing.Point(114, 69)
        CSNFISDOVKOD.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVKOD.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVKOD.Name = "CSNFISDOVKOD"
        CSNFISDOVKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISDOVKOD.Size = New System.Drawing.Size(130, 20)
        CSNFISDOVKOD.StyleController = LayoutControl5
        CSNFISDOVKOD.TabIndex = 1
        CSNFISDOVKUR.EnterMoveNextControl = True
        CSNFISDOVKUR.Location = New System.Drawing.Point(338, 45)
        CSNFISDOVKUR.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVKUR.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVKUR.Name = "CSNFISDOVKUR"
        CSNFISDOVKUR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISDOVKUR.Properties.DisplayFormat.FormatString = "N2"
        CSNFISDOVKUR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISDOVKUR.Properties.EditFormat.FormatString = "N2"
        CSNFISDOVKUR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISDOVKUR.Properties.Mask.EditMask = "N2"
        CSNFISDOVKUR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISDOVKUR.Size = New System.Drawing.Size(130, 20)
        CSNFISDOVKUR.StyleController = LayoutControl5
        CSNFISDOVKUR.TabIndex = 3
        CSNFISDOVTUR.EnterMoveNextControl = True
        CSNFISDOVTUR.Location = New System.Drawing.Point(114, 93)
        CSNFISDOVTUR.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTUR.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTUR.Name = "CSNFISDOVTUR"
        CSNFISDOVTUR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISDOVTUR.Size = New System.Drawing.Size(130, 20)
        CSNFISDOVTUR.StyleController = LayoutControl5
        CSNFISDOVTUR.TabIndex = 2
        LayoutControlGroup17.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        LayoutControlGroup17.GroupBordersVisible = False
        LayoutControlGroup17.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlGroup18, LayoutControlGroup19, EmptySpaceItem11, EmptySpaceItem10})
        LayoutControlGroup17.Name = "Root"
        LayoutControlGroup17.Size = New System.Drawing.Size(1268, 154)
        LayoutControlGroup17.TextVisible = False
        LayoutControlGroup18.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem38, LayoutControlItem39, LayoutControlItem40, LayoutControlItem41, LayoutControlItem42})
        LayoutControlGroup18.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup18.Name = "LayoutControlGroup18"
        LayoutControlGroup18.Size = New System.Drawing.Size(472, 117)
        LayoutControlGroup18.Text = "Döviz Değerleri"
        LayoutControlItem38.Control = CSNFISDOVTAR
        LayoutControlItem38.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem38.Name = "LayoutControlItem38"
        LayoutControlItem38.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem38.Text = "Döviz Tarihi"
        LayoutControlItem38.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem39.Control = CSNFISDOVKOD
        LayoutControlItem39.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem39.Name = "LayoutControlItem39"
        LayoutControlItem39.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem39.Text = "Döviz Kodu"
        LayoutControlItem39.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem40.Control = CSNFISDOVTUR
        LayoutControlItem40.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem40.Name = "LayoutControlItem40"
        LayoutControlItem40.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem40.Text = "Döviz Türü"
        LayoutControlItem40.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem41.Control = CSNFISDOVKUR
        LayoutControlItem41.Location = New System.Drawing.Point(224, 0)
        LayoutControlItem41.Name = "LayoutControlItem41"
        LayoutControlItem41.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem41.Text = "Döviz Kuru"
        LayoutControlItem41.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem42.Control = CSNFISDOVTOP
        LayoutControlItem42.Location = New System.Drawing.Point(224, 24)
        LayoutControlItem42.Name = "LayoutControlItem42"
        LayoutControlItem42.Size = New System.Drawing.Size(224, 48)
        LayoutControlItem42.Text = "Döviz Tutarı"
        LayoutControlItem42.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlGroup19.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem43, LayoutControlItem44, LayoutControlItem45, LayoutControlItem46})
        LayoutControlGroup19.Location = New System.Drawing.Point(472, 0)
        LayoutControlGroup19.Name = "LayoutControlGroup19"
        LayoutControlGroup19.Size = New System.Drawing.Size(472, 117)
        LayoutControlGroup19.Text = "Peşinat Bilgileri"
        LayoutControlItem43.Control = CSNFISPESINATTUT
        LayoutControlItem43.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem43.Name = "LayoutControlItem43"
        LayoutControlItem43.Size = New System.Drawing.Size(224, 72)
        LayoutControlItem43.Text = "Peşinat Tutarı"
        LayoutControlItem43.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem44.Control = CSNFISPESDOVKOD
        LayoutControlItem44.Location = New System.Drawing.Point(224, 0)
        LayoutControlItem44.Name = "LayoutControlItem44"
        LayoutControlItem44.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem44.Text = "Peş.Döviz Kodu"
        LayoutControlItem44.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem45.Control = CSNFISPESDOVTUR
        LayoutControlItem45.Location = New System.Drawing.Point(224, 24)
        LayoutControlItem45.Name = "LayoutControlItem45"
        LayoutControlItem45.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem45.Text = "Peş.Döviz Türü"
        LayoutControlItem45.TextSize = New System.Drawing.Size(78, 13)
        LayoutControlItem46.Control = CSNFISPESDOVTUTAR
        LayoutControlItem46.Location = New System.Drawing.Point(224, 48)
        LayoutControlItem46.Name = "LayoutControlItem46"
        LayoutControlItem46.Size = New System.Drawing.Size(224, 24)
        LayoutControlItem46.Text = "Peş.Döviz Tutarı"
        LayoutControlItem46.TextSize = New System.Drawing.Size(78, 13)
        EmptySpaceItem11.AllowHotTrack = False
        EmptySpaceItem11.Location = New System.Drawing.Point(944, 0)
        EmptySpaceItem11.Name = "EmptySpaceItem11"
        EmptySpaceItem11.Size = New System.Drawing.Size(304, 117)
        EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem10.AllowHotTrack = False
        EmptySpaceItem10.Location = New System.Drawing.Point(0, 117)
        EmptySpaceItem10.Name = "EmptySpaceItem10"
        EmptySpaceItem10.Size = New System.Drawing.Size(1248, 17)
        EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        XtraTabPage7.Controls.Add(XtraTabControl2)
        XtraTabPage7.Name = "XtraTabPage7"
        XtraTabPage7.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage7.Text = "Bağlantılar"
        XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        XtraTabControl2.Name = "XtraTabControl2"
        XtraTabControl2.SelectedTabPage = XtraTabPage8
        XtraTabControl2.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        XtraTabControl2.Size = New System.Drawing.Size(1268, 154)
        XtraTabControl2.TabIndex = 12
        XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {XtraTabPage8})
        XtraTabPage8.Controls.Add(LayoutControl6)
        XtraTabPage8.Name = "XtraTabPage8"
        XtraTabPage8.Size = New System.Drawing.Size(1266, 152)
        XtraTabPage8.Text = "1. Şirket"
        LayoutControl6.Controls.Add(CSNFISPOZISYON2)
        LayoutControl6.Controls.Add(CSNFISTRNTIPI2)
        LayoutControl6.Controls.Add(CSNFISVIRBANREFNO2)
        LayoutControl6.Controls.Add(CSNFISTRNREFNO2)
        LayoutControl6.Controls.Add(CSNFISVIRMANTIP2)
        LayoutControl6.Controls.Add(CSNFISTRNTAR2)
        LayoutControl6.Controls.Add(CSNFISVIRMANKOD2)
        LayoutControl6.Controls.Add(CSNFISKAYNAK2)
        LayoutControl6.Controls.Add(CSNFISVIRMANTIP)
        LayoutControl6.Controls.Add(CSNFISKASREFNO2)
        LayoutControl6.Controls.Add(CSNFISPOZISYON)
        LayoutControl6.Controls.Add(CSNFISVIRMANKOD)
        LayoutControl6.Controls.Add(CSNFISBANREFNO2)
        LayoutControl6.Controls.Add(CSNFISVIRMANADI2)
        LayoutControl6.Controls.Add(CSNFISVIRCARREFNO2)
        LayoutControl6.Controls.Add(CSNFISVIRMANADI)
        LayoutControl6.Controls.Add(CSNFISMUHREFNO2)
        LayoutControl6.Controls.Add(CSNFISCARREFNO2)
        LayoutControl6.Controls.Add(CSNFISREFNO2)
        LayoutControl6.Controls.Add(CSNFISKAYNAK)
        LayoutControl6.Controls.Add(CSNFISREFNO)
        LayoutControl6.Controls.Add(CSNFISMFTIP)
        LayoutControl6.Controls.Add(CSNFISCSFLAG)
        LayoutControl6.Controls.Add(CSNFISVIRBANREFNO)
        LayoutControl6.Controls.Add(CSNFISGCFLAG)
        LayoutControl6.Controls.Add(CSNFISTIPI)
        LayoutControl6.Controls.Add(CSNFISMUHREFNO)
        LayoutControl6.Controls.Add(CSNFISKASREFNO)
        LayoutControl6.Controls.Add(CSNFISCARREFNO)
        LayoutControl6.Controls.Add(CSNFISTRNTIPI)
        LayoutControl6.Controls.Add(CSNFISTRNREFNO)
        LayoutControl6.Controls.Add(CSNFISVIRCARREFNO)
        LayoutControl6.Controls.Add(CSNFISTRNTAR)
        LayoutControl6.Controls.Add(CSNFISBANREFNO)
        LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl6.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem62, LayoutControlItem64, LayoutControlItem63, LayoutControlItem65})
        LayoutControl6.Location = New System.Drawing.Point(0, 0)
        LayoutControl6.Name = "LayoutControl6"
        LayoutControl6.Root = LayoutControlGroup20
        LayoutControl6.Size = New System.Drawing.Size(1266, 152)
        LayoutControl6.TabIndex = 2
        LayoutControl6.Text = "LayoutControl6"
        CSNFISPOZISYON2.Location = New System.Drawing.Point(173, 101)
        CSNFISPOZISYON2.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISPOZISYON2.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISPOZISYON2.Name = "CSNFISPOZISYON2"
        CSNFISPOZISYON2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISPOZISYON2.Size = New System.Drawing.Size(100, 20)
        CSNFISPOZISYON2.StyleController = LayoutControl6
        CSNFISPOZISYON2.TabIndex = 2
        CSNFISTRNTIPI2.EditValue = Nothing
        CSNFISTRNTIPI2.Location = New System.Drawing.Point(277, 101)
        CSNFISTRNTIPI2.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISTRNTIPI2.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISTRNTIPI2.Name = "CSNFISTRNTIPI2"
        CSNFISTRNTIPI2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        CSNFISTRNTIPI2.Properties.Caption = "Transfer Edildi Mi?"
        CSNFISTRNTIPI2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        CSNFISTRNTIPI2.Properties.ReadOnly = True
        CSNFISTRNTIPI2.Size = New System.Drawing.Size(130, 20)
        CSNFISTRNTIPI2.StyleController = LayoutControl6
        CSNFISTRNTIPI2.TabIndex = 2
        CSNFISVIRBANREFNO2.Location = New System.Drawing.Point(747, 53)
        CSNFISVIRBANREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRBANREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRBANREFNO2.Name = "CSNFISVIRBANREFNO2"
        CSNFISVIRBANREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISVIRBANREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISVIRBANREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISVIRBANREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISVIRBANREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISVIRBANREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRBANREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISVIRBANREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRBANREFNO2.Properties.NullText = "0"
        CSNFISVIRBANREFNO2.Properties.ReadOnly = True
        CSNFISVIRBANREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISVIRBANREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISVIRBANREFNO2.StyleController = LayoutControl6
        CSNFISVIRBANREFNO2.TabIndex = 2
        CSNFISTRNREFNO2.Location = New System.Drawing.Point(675, 101)
        CSNFISTRNREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISTRNREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISTRNREFNO2.Name = "CSNFISTRNREFNO2"
        CSNFISTRNREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISTRNREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISTRNREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISTRNREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISTRNREFNO2.Properties.ReadOnly = True
        CSNFISTRNREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISTRNREFNO2.StyleController = LayoutControl6
        CSNFISTRNREFNO2.TabIndex = 2
        CSNFISVIRMANTIP2.Location = New System.Drawing.Point(173, 29)
        CSNFISVIRMANTIP2.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANTIP2.MenuManager = BarManager1
        CSNFISVIRMANTIP2.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANTIP2.Name = "CSNFISVIRMANTIP2"
        CSNFISVIRMANTIP2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISVIRMANTIP2.Properties.NullText = ""
        CSNFISVIRMANTIP2.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANTIP2.StyleController = LayoutControl6
        CSNFISVIRMANTIP2.TabIndex = 4
        CSNFISTRNTAR2.Location = New System.Drawing.Point(496, 101)
        CSNFISTRNTAR2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISTRNTAR2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISTRNTAR2.Name = "CSNFISTRNTAR2"
        CSNFISTRNTAR2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISTRNTAR2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISTRNTAR2.Properties.Appearance.Options.UseBackColor = True
        CSNFISTRNTAR2.Properties.Appearance.Options.UseForeColor = True
        CSNFISTRNTAR2.Properties.ReadOnly = True
        CSNFISTRNTAR2.Size = New System.Drawing.Size(90, 20)
        CSNFISTRNTAR2.StyleController = LayoutControl6
        CSNFISTRNTAR2.TabIndex = 2
        CSNFISVIRMANKOD2.Location = New System.Drawing.Point(173, 53)
        CSNFISVIRMANKOD2.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANKOD2.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANKOD2.Name = "CSNFISVIRMANKOD2"
        CSNFISVIRMANKOD2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISVIRMANKOD2.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANKOD2.StyleController = LayoutControl6
        CSNFISVIRMANKOD2.TabIndex = 2
        CSNFISKAYNAK2.Location = New System.Drawing.Point(935, 53)
        CSNFISKAYNAK2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISKAYNAK2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISKAYNAK2.Name = "CSNFISKAYNAK2"
        CSNFISKAYNAK2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISKAYNAK2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISKAYNAK2.Properties.Appearance.Options.UseBackColor = True
        CSNFISKAYNAK2.Properties.Appearance.Options.UseForeColor = True
        CSNFISKAYNAK2.Properties.ReadOnly = True
        CSNFISKAYNAK2.Size = New System.Drawing.Size(90, 20)
        CSNFISKAYNAK2.StyleController = LayoutControl6
        CSNFISKAYNAK2.TabIndex = 2
        CSNFISVIRMANTIP.EnterMoveNextControl = True
        CSNFISVIRMANTIP.Location = New System.Drawing.Point(69, 29)
        CSNFISVIRMANTIP.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANTIP.MenuManager = BarManager1
        CSNFISVIRMANTIP.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANTIP.Name = "CSNFISVIRMANTIP"
        CSNFISVIRMANTIP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISVIRMANTIP.Properties.NullText = ""
        CSNFISVIRMANTIP.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANTIP.StyleController = LayoutControl6
        CSNFISVIRMANTIP.TabIndex = 0
        CSNFISKASREFNO2.Location = New System.Drawing.Point(841, 53)
        CSNFISKASREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISKASREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISKASREFNO2.Name = "CSNFISKASREFNO2"
        CSNFISKASREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISKASREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISKASREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISKASREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISKASREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISKASREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISKASREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISKASREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISKASREFNO2.Properties.NullText = "0"
        CSNFISKASREFNO2.Properties.ReadOnly = True
        CSNFISKASREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISKASREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISKASREFNO2.StyleController = LayoutControl6
        CSNFISKASREFNO2.TabIndex = 2
        CSNFISPOZISYON.EnterMoveNextControl = True
        CSNFISPOZISYON.Location = New System.Drawing.Point(69, 101)
        CSNFISPOZISYON.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISPOZISYON.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISPOZISYON.Name = "CSNFISPOZISYON"
        CSNFISPOZISYON.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISPOZISYON.Size = New System.Drawing.Size(100, 20)
        CSNFISPOZISYON.StyleController = LayoutControl6
        CSNFISPOZISYON.TabIndex = 3
        CSNFISVIRMANKOD.EnterMoveNextControl = True
        CSNFISVIRMANKOD.Location = New System.Drawing.Point(69, 53)
        CSNFISVIRMANKOD.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANKOD.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANKOD.Name = "CSNFISVIRMANKOD"
        CSNFISVIRMANKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISVIRMANKOD.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANKOD.StyleController = LayoutControl6
        CSNFISVIRMANKOD.TabIndex = 1
        CSNFISBANREFNO2.Location = New System.Drawing.Point(653, 53)
        CSNFISBANREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISBANREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISBANREFNO2.Name = "CSNFISBANREFNO2"
        CSNFISBANREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISBANREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISBANREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISBANREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISBANREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISBANREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISBANREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISBANREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISBANREFNO2.Properties.NullText = "0"
        CSNFISBANREFNO2.Properties.ReadOnly = True
        CSNFISBANREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISBANREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISBANREFNO2.StyleController = LayoutControl6
        CSNFISBANREFNO2.TabIndex = 2
        CSNFISVIRMANADI2.Location = New System.Drawing.Point(173, 77)
        CSNFISVIRMANADI2.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANADI2.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANADI2.Name = "CSNFISVIRMANADI2"
        CSNFISVIRMANADI2.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANADI2.StyleController = LayoutControl6
        CSNFISVIRMANADI2.TabIndex = 2
        CSNFISVIRCARREFNO2.Location = New System.Drawing.Point(559, 53)
        CSNFISVIRCARREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRCARREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRCARREFNO2.Name = "CSNFISVIRCARREFNO2"
        CSNFISVIRCARREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISVIRCARREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISVIRCARREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISVIRCARREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISVIRCARREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISVIRCARREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRCARREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISVIRCARREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRCARREFNO2.Properties.NullText = "0"
        CSNFISVIRCARREFNO2.Properties.ReadOnly = True
        CSNFISVIRCARREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISVIRCARREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISVIRCARREFNO2.StyleController = LayoutControl6
        CSNFISVIRCARREFNO2.TabIndex = 2
        CSNFISVIRMANADI.EnterMoveNextControl = True
        CSNFISVIRMANADI.Location = New System.Drawing.Point(69, 77)
        CSNFISVIRMANADI.MaximumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANADI.MinimumSize = New System.Drawing.Size(100, 0)
        CSNFISVIRMANADI.Name = "CSNFISVIRMANADI"
        CSNFISVIRMANADI.Size = New System.Drawing.Size(100, 20)
        CSNFISVIRMANADI.StyleController = LayoutControl6
        CSNFISVIRMANADI.TabIndex = 2
        CSNFISMUHREFNO2.Location = New System.Drawing.Point(371, 53)
        CSNFISMUHREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISMUHREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISMUHREFNO2.Name = "CSNFISMUHREFNO2"
        CSNFISMUHREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISMUHREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISMUHREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISMUHREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISMUHREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISMUHREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISMUHREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISMUHREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISMUHREFNO2.Properties.NullText = "0"
        CSNFISMUHREFNO2.Properties.ReadOnly = True
        CSNFISMUHREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISMUHREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISMUHREFNO2.StyleController = LayoutControl6
        CSNFISMUHREFNO2.TabIndex = 2
        CSNFISCARREFNO2.Location = New System.Drawing.Point(465, 53)
        CSNFISCARREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISCARREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISCARREFNO2.Name = "CSNFISCARREFNO2"
        CSNFISCARREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISCARREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISCARREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISCARREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISCARREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISCARREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISCARREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISCARREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISCARREFNO2.Properties.NullText = "0"
        CSNFISCARREFNO2.Properties.ReadOnly = True
        CSNFISCARREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISCARREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISCARREFNO2.StyleController = LayoutControl6
        CSNFISCARREFNO2.TabIndex = 2
        CSNFISREFNO2.Location = New System.Drawing.Point(277, 53)
        CSNFISREFNO2.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISREFNO2.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISREFNO2.Name = "CSNFISREFNO2"
        CSNFISREFNO2.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISREFNO2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISREFNO2.Properties.Appearance.Options.UseBackColor = True
        CSNFISREFNO2.Properties.Appearance.Options.UseForeColor = True
        CSNFISREFNO2.Properties.DisplayFormat.FormatString = "n0"
        CSNFISREFNO2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISREFNO2.Properties.EditFormat.FormatString = "n0"
        CSNFISREFNO2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISREFNO2.Properties.NullText = "0"
        CSNFISREFNO2.Properties.ReadOnly = True
        CSNFISREFNO2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISREFNO2.Size = New System.Drawing.Size(90, 20)
        CSNFISREFNO2.StyleController = LayoutControl6
        CSNFISREFNO2.TabIndex = 2
        CSNFISKAYNAK.EditValue = ""
        CSNFISKAYNAK.Location = New System.Drawing.Point(935, 29)
        CSNFISKAYNAK.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISKAYNAK.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISKAYNAK.Name = "CSNFISKAYNAK"
        CSNFISKAYNAK.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISKAYNAK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISKAYNAK.Properties.Appearance.Options.UseBackColor = True
        CSNFISKAYNAK.Properties.Appearance.Options.UseForeColor = True
        CSNFISKAYNAK.Properties.Mask.EditMask = "N0"
        CSNFISKAYNAK.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISKAYNAK.Properties.NullText = "0"
        CSNFISKAYNAK.Properties.ReadOnly = True
        CSNFISKAYNAK.Size = New System.Drawing.Size(90, 20)
        CSNFISKAYNAK.StyleController = LayoutControl6
        CSNFISKAYNAK.TabIndex = 0
        CSNFISREFNO.Location = New System.Drawing.Point(277, 29)
        CSNFISREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISREFNO.Name = "CSNFISREFNO"
        CSNFISREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISREFNO.Properties.Appearance.Options.UseBackColor = True
        CSNFISREFNO.Properties.Appearance.Options.UseForeColor = True
        CSNFISREFNO.Properties.DisplayFormat.FormatString = "N0"
        CSNFISREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISREFNO.Properties.EditFormat.FormatString = "N0"
        CSNFISREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISREFNO.Properties.Mask.EditMask = "N0"
        CSNFISREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISREFNO.Properties.NullText = "0"
        CSNFISREFNO.Properties.ReadOnly = True
        CSNFISREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISREFNO.Size = New System.Drawing.Size(90, 20)
        CSNFISREFNO.StyleController = LayoutControl6
        CSNFISREFNO.TabIndex = 1
        CSNFISMFTIP.Location = New System.Drawing.Point(398, 97)
        CSNFISMFTIP.Name = "CSNFISMFTIP"
        CSNFISMFTIP.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        CSNFISMFTIP.Properties.Appearance.Options.UseBackColor = True
        CSNFISMFTIP.Properties.ReadOnly = True
        CSNFISMFTIP.Size = New System.Drawing.Size(492, 20)
        CSNFISMFTIP.StyleController = LayoutControl6
        CSNFISMFTIP.TabIndex = 13
        CSNFISCSFLAG.Location = New System.Drawing.Point(722, 97)
        CSNFISCSFLAG.Name = "CSNFISCSFLAG"
        CSNFISCSFLAG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        CSNFISCSFLAG.Properties.Appearance.Options.UseBackColor = True
        CSNFISCSFLAG.Properties.ReadOnly = True
        CSNFISCSFLAG.Size = New System.Drawing.Size(104, 20)
        CSNFISCSFLAG.StyleController = LayoutControl6
        CSNFISCSFLAG.TabIndex = 12
        CSNFISVIRBANREFNO.Location = New System.Drawing.Point(747, 29)
        CSNFISVIRBANREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRBANREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        CSNFISVIRBANREFNO.Name = "CSNFISVIRBANREFNO"
        CSNFISVIRBANREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISVIRBANREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISVIRBANREFNO.Properties.Appearance.Options.UseBackColor = True
        CSNFISVIRBANREFNO.Properties.Appearance.Options.UseForeColor = True
        CSNFISVIRBANREFNO.Properties.DisplayFormat.FormatString = "N0"
        CSNFISVIRBANREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRBANREFNO.Properties.EditFormat.FormatString = "N0"
        CSNFISVIRBANREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVIRBANREFNO.Properties.Mask.EditMask = "N0"
        CSNFISVIRBANREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISVIRBANREFNO.Properties.NullText = "0"
        CSNFISVIRBANREFNO.Properties.ReadOnly = True
        CSNFISVIRBANREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISVIRBANREFNO.Size = New System.Drawing.Size(90, 20)
        CSNFISVIRBANREFNO.StyleController = LayoutControl6
        CSNFISVIRBANREFNO.TabIndex = 7
        CSNFISGCFLAG.Location = New System.Drawing.Point(398, 97)
        CSNFISGCFLAG.Name = "CSNFISGCFLAG"
        CSNFISGCFLAG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        CSNFISGCFLAG.Properties.Appearance.Options.UseBackColor = True
        CSNFISGCFLAG.Properties.ReadOnly = True
        CSNFISGCFLAG.Size = New System.Drawing.Size(158, 20)
        CSNFISGCFLAG.StyleController = LayoutControl6
        CSNFISGCFLAG.TabIndex = 10
        CSNFISTIPI.Location = New System.Drawing.Point(398, 97)
        CSNFISTIPI.Name = "CSNFISTIPI"
        CSNFISTIPI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        CSNFISTIPI.Properties.Appearance.Options.UseBackColor = True
        CSNFISTIPI.Properties.ReadOnly = True
        CSNFISTIPI.Size = New System.Drawing.Size(320, 20)
        CSNFISTIPI.StyleController = LayoutControl6
        CSNFISTIPI.TabIndex = 11
        CSNFISMUHREFNO.Location = New System.Drawing.Point(371, 29)
    End Sub

End Class
