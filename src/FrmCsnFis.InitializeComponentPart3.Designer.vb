Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        LayoutControlItem17.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem17.Name = "LayoutControlItem17"
        LayoutControlItem17.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem17.Text = "Masraf Merkezi"
        LayoutControlItem17.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem16
        '
        LayoutControlItem16.Control = CSNFISISYKOD
        LayoutControlItem16.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem16.Name = "LayoutControlItem16"
        LayoutControlItem16.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem16.Text = "İşyeri Kodu"
        LayoutControlItem16.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem15
        '
        LayoutControlItem15.Control = CSNFISORTVADE
        LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem15.Name = "LayoutControlItem15"
        LayoutControlItem15.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem15.Text = "Ortalama Vade"
        LayoutControlItem15.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlGroup8
        '
        LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem20, LayoutControlItem19, LayoutControlItem18})
        LayoutControlGroup8.Location = New System.Drawing.Point(635, 0)
        LayoutControlGroup8.Name = "LayoutControlGroup8"
        LayoutControlGroup8.Size = New System.Drawing.Size(247, 117)
        LayoutControlGroup8.Text = "Masraf Bilgileri"
        '
        'LayoutControlItem20
        '
        LayoutControlItem20.Control = CSNFISSEVNO
        LayoutControlItem20.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem20.Name = "LayoutControlItem20"
        LayoutControlItem20.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem20.Text = "Seviye No"
        LayoutControlItem20.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem19
        '
        LayoutControlItem19.Control = CSNFISGIDERTUT
        LayoutControlItem19.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem19.Name = "LayoutControlItem19"
        LayoutControlItem19.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem19.Text = "Gider Tutarı"
        LayoutControlItem19.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem18
        '
        LayoutControlItem18.Control = CSNFISGELIRTUT
        LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem18.Name = "LayoutControlItem18"
        LayoutControlItem18.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem18.Text = "Gelir Tutarı"
        LayoutControlItem18.TextSize = New System.Drawing.Size(72, 13)
        '
        'EmptySpaceItem6
        '
        EmptySpaceItem6.AllowHotTrack = False
        EmptySpaceItem6.Location = New System.Drawing.Point(882, 95)
        EmptySpaceItem6.Name = "EmptySpaceItem6"
        EmptySpaceItem6.Size = New System.Drawing.Size(247, 22)
        EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup9
        '
        LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem22, LayoutControlItem21})
        LayoutControlGroup9.Location = New System.Drawing.Point(882, 0)
        LayoutControlGroup9.Name = "LayoutControlGroup9"
        LayoutControlGroup9.Size = New System.Drawing.Size(247, 95)
        LayoutControlGroup9.Text = "Dış Ticaret Bilgileri"
        '
        'LayoutControlItem22
        '
        LayoutControlItem22.Control = CSNFISDISKOD
        LayoutControlItem22.Location = New System.Drawing.Point(0, 26)
        LayoutControlItem22.Name = "LayoutControlItem22"
        LayoutControlItem22.Size = New System.Drawing.Size(223, 24)
        LayoutControlItem22.Text = "Dosya Kodu"
        LayoutControlItem22.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem21
        '
        LayoutControlItem21.Control = CSNFISDISTIP
        LayoutControlItem21.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem21.Name = "LayoutControlItem21"
        LayoutControlItem21.Size = New System.Drawing.Size(223, 26)
        LayoutControlItem21.Text = "Dosya Tipi"
        LayoutControlItem21.TextSize = New System.Drawing.Size(72, 13)
        '
        'EmptySpaceItem17
        '
        EmptySpaceItem17.AllowHotTrack = False
        EmptySpaceItem17.Location = New System.Drawing.Point(1129, 0)
        EmptySpaceItem17.Name = "EmptySpaceItem17"
        EmptySpaceItem17.Size = New System.Drawing.Size(119, 117)
        EmptySpaceItem17.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage3
        '
        XtraTabPage3.Controls.Add(LayoutControl3)
        XtraTabPage3.Name = "XtraTabPage3"
        XtraTabPage3.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage3.Text = "Diğer Bilgiler"
        '
        'LayoutControl3
        '
        LayoutControl3.Controls.Add(CSNFISVADEERKENORAN)
        LayoutControl3.Controls.Add(CSNFISVADEGUNSAY)
        LayoutControl3.Controls.Add(CSNFISVADEGECORAN)
        LayoutControl3.Controls.Add(CSNFISVADENO)
        LayoutControl3.Controls.Add(CSNFISVADETIPI)
        LayoutControl3.Controls.Add(CSNFISVADESURE)
        LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl3.Location = New System.Drawing.Point(0, 0)
        LayoutControl3.Name = "LayoutControl3"
        LayoutControl3.Root = LayoutControlGroup10
        LayoutControl3.Size = New System.Drawing.Size(1268, 154)
        LayoutControl3.TabIndex = 1
        LayoutControl3.Text = "LayoutControl3"
        '
        'CSNFISVADEERKENORAN
        '
        CSNFISVADEERKENORAN.EnterMoveNextControl = True
        CSNFISVADEERKENORAN.Location = New System.Drawing.Point(373, 93)
        CSNFISVADEERKENORAN.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISVADEERKENORAN.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISVADEERKENORAN.Name = "CSNFISVADEERKENORAN"
        CSNFISVADEERKENORAN.Properties.DisplayFormat.FormatString = "N2"
        CSNFISVADEERKENORAN.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEERKENORAN.Properties.EditFormat.FormatString = "N2"
        CSNFISVADEERKENORAN.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEERKENORAN.Properties.Mask.EditMask = "N2"
        CSNFISVADEERKENORAN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISVADEERKENORAN.Size = New System.Drawing.Size(150, 20)
        CSNFISVADEERKENORAN.StyleController = LayoutControl3
        CSNFISVADEERKENORAN.TabIndex = 5
        '
        'CSNFISVADEGUNSAY
        '
        CSNFISVADEGUNSAY.EnterMoveNextControl = True
        CSNFISVADEGUNSAY.Location = New System.Drawing.Point(373, 69)
        CSNFISVADEGUNSAY.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISVADEGUNSAY.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISVADEGUNSAY.Name = "CSNFISVADEGUNSAY"
        CSNFISVADEGUNSAY.Properties.DisplayFormat.FormatString = "N2"
        CSNFISVADEGUNSAY.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEGUNSAY.Properties.EditFormat.FormatString = "N2"
        CSNFISVADEGUNSAY.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEGUNSAY.Properties.Mask.EditMask = "N2"
        CSNFISVADEGUNSAY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISVADEGUNSAY.Size = New System.Drawing.Size(150, 20)
        CSNFISVADEGUNSAY.StyleController = LayoutControl3
        CSNFISVADEGUNSAY.TabIndex = 4
        '
        'CSNFISVADEGECORAN
        '
        CSNFISVADEGECORAN.EnterMoveNextControl = True
        CSNFISVADEGECORAN.Location = New System.Drawing.Point(129, 93)
        CSNFISVADEGECORAN.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISVADEGECORAN.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISVADEGECORAN.Name = "CSNFISVADEGECORAN"
        CSNFISVADEGECORAN.Properties.DisplayFormat.FormatString = "N2"
        CSNFISVADEGECORAN.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEGECORAN.Properties.EditFormat.FormatString = "N2"
        CSNFISVADEGECORAN.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISVADEGECORAN.Properties.Mask.EditMask = "N2"
        CSNFISVADEGECORAN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISVADEGECORAN.Size = New System.Drawing.Size(135, 20)
        CSNFISVADEGECORAN.StyleController = LayoutControl3
        CSNFISVADEGECORAN.TabIndex = 2
        '
        'CSNFISVADENO
        '
        CSNFISVADENO.EnterMoveNextControl = True
        CSNFISVADENO.Location = New System.Drawing.Point(129, 45)
        CSNFISVADENO.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISVADENO.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISVADENO.Name = "CSNFISVADENO"
        CSNFISVADENO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISVADENO.Size = New System.Drawing.Size(135, 20)
        CSNFISVADENO.StyleController = LayoutControl3
        CSNFISVADENO.TabIndex = 0
        '
        'CSNFISVADETIPI
        '
        CSNFISVADETIPI.EnterMoveNextControl = True
        CSNFISVADETIPI.Location = New System.Drawing.Point(129, 69)
        CSNFISVADETIPI.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISVADETIPI.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISVADETIPI.Name = "CSNFISVADETIPI"
        CSNFISVADETIPI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISVADETIPI.Size = New System.Drawing.Size(135, 20)
        CSNFISVADETIPI.StyleController = LayoutControl3
        CSNFISVADETIPI.TabIndex = 1
        '
        'CSNFISVADESURE
        '
        CSNFISVADESURE.EnterMoveNextControl = True
        CSNFISVADESURE.Location = New System.Drawing.Point(373, 45)
        CSNFISVADESURE.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISVADESURE.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISVADESURE.Name = "CSNFISVADESURE"
        CSNFISVADESURE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISVADESURE.Size = New System.Drawing.Size(150, 20)
        CSNFISVADESURE.StyleController = LayoutControl3
        CSNFISVADESURE.TabIndex = 3
        '
        'LayoutControlGroup10
        '
        LayoutControlGroup10.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        LayoutControlGroup10.GroupBordersVisible = False
        LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlGroup11, EmptySpaceItem5, EmptySpaceItem18})
        LayoutControlGroup10.Name = "LayoutControlGroup10"
        LayoutControlGroup10.Size = New System.Drawing.Size(1251, 157)
        LayoutControlGroup10.TextVisible = False
        '
        'LayoutControlGroup11
        '
        LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem23, LayoutControlItem24, LayoutControlItem25, LayoutControlItem26, LayoutControlItem27, LayoutControlItem28, EmptySpaceItem4})
        LayoutControlGroup11.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup11.Name = "LayoutControlGroup11"
        LayoutControlGroup11.Size = New System.Drawing.Size(527, 127)
        LayoutControlGroup11.Text = "Vade Grup Kodu"
        '
        'LayoutControlItem23
        '
        LayoutControlItem23.Control = CSNFISVADENO
        LayoutControlItem23.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem23.Name = "LayoutControlItem23"
        LayoutControlItem23.Size = New System.Drawing.Size(244, 24)
        LayoutControlItem23.Text = "Vade Grup Kodu"
        LayoutControlItem23.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem24
        '
        LayoutControlItem24.Control = CSNFISVADETIPI
        LayoutControlItem24.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem24.Name = "LayoutControlItem24"
        LayoutControlItem24.Size = New System.Drawing.Size(244, 24)
        LayoutControlItem24.Text = "Vade Farkı Tipi"
        LayoutControlItem24.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem25
        '
        LayoutControlItem25.Control = CSNFISVADEGECORAN
        LayoutControlItem25.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem25.Name = "LayoutControlItem25"
        LayoutControlItem25.Size = New System.Drawing.Size(244, 24)
        LayoutControlItem25.Text = "Vade Farkı Oranı"
        LayoutControlItem25.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem26
        '
        LayoutControlItem26.Control = CSNFISVADESURE
        LayoutControlItem26.Location = New System.Drawing.Point(244, 0)
        LayoutControlItem26.Name = "LayoutControlItem26"
        LayoutControlItem26.Size = New System.Drawing.Size(259, 24)
        LayoutControlItem26.Text = "Vade Farkı Süresi"
        LayoutControlItem26.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem27
        '
        LayoutControlItem27.Control = CSNFISVADEGUNSAY
        LayoutControlItem27.Location = New System.Drawing.Point(244, 24)
        LayoutControlItem27.Name = "LayoutControlItem27"
        LayoutControlItem27.Size = New System.Drawing.Size(259, 24)
        LayoutControlItem27.Text = "Yıllık Gün Sayısı"
        LayoutControlItem27.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem28
        '
        LayoutControlItem28.Control = CSNFISVADEERKENORAN
        LayoutControlItem28.Location = New System.Drawing.Point(244, 48)
        LayoutControlItem28.Name = "LayoutControlItem28"
        LayoutControlItem28.Size = New System.Drawing.Size(259, 24)
        LayoutControlItem28.Text = "Erken Ödeme Oranı"
        LayoutControlItem28.TextSize = New System.Drawing.Size(93, 13)
        '
        'EmptySpaceItem4
        '
        EmptySpaceItem4.AllowHotTrack = False
        EmptySpaceItem4.Location = New System.Drawing.Point(0, 72)
        EmptySpaceItem4.Name = "EmptySpaceItem4"
        EmptySpaceItem4.Size = New System.Drawing.Size(503, 10)
        EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        EmptySpaceItem5.AllowHotTrack = False
        EmptySpaceItem5.Location = New System.Drawing.Point(527, 0)
        EmptySpaceItem5.Name = "EmptySpaceItem5"
        EmptySpaceItem5.Size = New System.Drawing.Size(704, 127)
        EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem18
        '
        EmptySpaceItem18.AllowHotTrack = False
        EmptySpaceItem18.Location = New System.Drawing.Point(0, 127)
        EmptySpaceItem18.Name = "EmptySpaceItem18"
        EmptySpaceItem18.Size = New System.Drawing.Size(1231, 10)
        EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage4
        '
        XtraTabPage4.Controls.Add(LayoutControl4)
        XtraTabPage4.Name = "XtraTabPage4"
        XtraTabPage4.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage4.Text = "Düzenleme"
        '
        'LayoutControl4
        '
        LayoutControl4.Controls.Add(CSNFISONAYNOT)
        LayoutControl4.Controls.Add(CSNFISKONTNOT)
        LayoutControl4.Controls.Add(CSNFISHAZNOT)
        LayoutControl4.Controls.Add(CSNFISHAZKOD)
        LayoutControl4.Controls.Add(CSNFISKONTKOD)
        LayoutControl4.Controls.Add(CSNFISONAYKOD)
        LayoutControl4.Controls.Add(CSNFISHAZTAR)
        LayoutControl4.Controls.Add(CSNFISKONTTAR)
        LayoutControl4.Controls.Add(CSNFISONAYTAR)
        LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl4.Location = New System.Drawing.Point(0, 0)
        LayoutControl4.Name = "LayoutControl4"
        LayoutControl4.Root = LayoutControlGroup12
        LayoutControl4.Size = New System.Drawing.Size(1268, 154)
        LayoutControl4.TabIndex = 1
        LayoutControl4.Text = "LayoutControl4"
        '
        'CSNFISONAYNOT
        '
        CSNFISONAYNOT.EnterMoveNextControl = True
        CSNFISONAYNOT.Location = New System.Drawing.Point(553, 89)
        CSNFISONAYNOT.MaximumSize = New System.Drawing.Size(350, 0)
        CSNFISONAYNOT.MinimumSize = New System.Drawing.Size(350, 0)
        CSNFISONAYNOT.Name = "CSNFISONAYNOT"
        CSNFISONAYNOT.Size = New System.Drawing.Size(350, 20)
        CSNFISONAYNOT.StyleController = LayoutControl4
        CSNFISONAYNOT.TabIndex = 8
        '
        'CSNFISKONTNOT
        '
        CSNFISKONTNOT.EnterMoveNextControl = True
        CSNFISKONTNOT.Location = New System.Drawing.Point(553, 65)
        CSNFISKONTNOT.MaximumSize = New System.Drawing.Size(350, 0)
        CSNFISKONTNOT.MinimumSize = New System.Drawing.Size(350, 0)
        CSNFISKONTNOT.Name = "CSNFISKONTNOT"
        CSNFISKONTNOT.Size = New System.Drawing.Size(350, 20)
        CSNFISKONTNOT.StyleController = LayoutControl4
        CSNFISKONTNOT.TabIndex = 7
        '
        'CSNFISHAZNOT
        '
        CSNFISHAZNOT.EnterMoveNextControl = True
        CSNFISHAZNOT.Location = New System.Drawing.Point(553, 41)
        CSNFISHAZNOT.MaximumSize = New System.Drawing.Size(350, 0)
        CSNFISHAZNOT.MinimumSize = New System.Drawing.Size(350, 0)
        CSNFISHAZNOT.Name = "CSNFISHAZNOT"
        CSNFISHAZNOT.Size = New System.Drawing.Size(350, 20)
        CSNFISHAZNOT.StyleController = LayoutControl4
        CSNFISHAZNOT.TabIndex = 6
        '
        'CSNFISHAZKOD
        '
        CSNFISHAZKOD.EnterMoveNextControl = True
        CSNFISHAZKOD.Location = New System.Drawing.Point(97, 41)
        CSNFISHAZKOD.MaximumSize = New System.Drawing.Size(200, 0)
        CSNFISHAZKOD.MinimumSize = New System.Drawing.Size(200, 0)
        CSNFISHAZKOD.Name = "CSNFISHAZKOD"
        CSNFISHAZKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISHAZKOD.Size = New System.Drawing.Size(200, 20)
        CSNFISHAZKOD.StyleController = LayoutControl4
        CSNFISHAZKOD.TabIndex = 0
        '
        'CSNFISKONTKOD
        '
        CSNFISKONTKOD.EnterMoveNextControl = True
        CSNFISKONTKOD.Location = New System.Drawing.Point(97, 65)
        CSNFISKONTKOD.Name = "CSNFISKONTKOD"
        CSNFISKONTKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISKONTKOD.Size = New System.Drawing.Size(200, 20)
        CSNFISKONTKOD.StyleController = LayoutControl4
        CSNFISKONTKOD.TabIndex = 1
        '
        'CSNFISONAYKOD
        '
        CSNFISONAYKOD.EnterMoveNextControl = True
        CSNFISONAYKOD.Location = New System.Drawing.Point(97, 89)
        CSNFISONAYKOD.Name = "CSNFISONAYKOD"
        CSNFISONAYKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISONAYKOD.Size = New System.Drawing.Size(200, 20)
        CSNFISONAYKOD.StyleController = LayoutControl4
        CSNFISONAYKOD.TabIndex = 2
        '
        'CSNFISHAZTAR
        '
        CSNFISHAZTAR.EnterMoveNextControl = True
        CSNFISHAZTAR.Location = New System.Drawing.Point(325, 41)
        CSNFISHAZTAR.MaximumSize = New System.Drawing.Size(200, 0)
        CSNFISHAZTAR.MinimumSize = New System.Drawing.Size(200, 0)
        CSNFISHAZTAR.Name = "CSNFISHAZTAR"
        CSNFISHAZTAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISHAZTAR.Size = New System.Drawing.Size(200, 20)
        CSNFISHAZTAR.StyleController = LayoutControl4
        CSNFISHAZTAR.TabIndex = 3
        '
        'CSNFISKONTTAR
        '
        CSNFISKONTTAR.EnterMoveNextControl = True
        CSNFISKONTTAR.Location = New System.Drawing.Point(325, 65)
        CSNFISKONTTAR.Name = "CSNFISKONTTAR"
        CSNFISKONTTAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISKONTTAR.Size = New System.Drawing.Size(200, 20)
        CSNFISKONTTAR.StyleController = LayoutControl4
        CSNFISKONTTAR.TabIndex = 4
        '
        'CSNFISONAYTAR
        '
        CSNFISONAYTAR.EnterMoveNextControl = True
        CSNFISONAYTAR.Location = New System.Drawing.Point(325, 89)
        CSNFISONAYTAR.Name = "CSNFISONAYTAR"
        CSNFISONAYTAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISONAYTAR.Size = New System.Drawing.Size(200, 20)
        CSNFISONAYTAR.StyleController = LayoutControl4
        CSNFISONAYTAR.TabIndex = 5
        '
        'LayoutControlGroup12
        '
        LayoutControlGroup12.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        LayoutControlGroup12.GroupBordersVisible = False
        LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {EmptySpaceItem7, EmptySpaceItem9, LayoutControlGroup13, LayoutControlGroup14, LayoutControlGroup15})
        LayoutControlGroup12.Name = "LayoutControlGroup12"
        LayoutControlGroup12.Size = New System.Drawing.Size(1268, 154)
        LayoutControlGroup12.TextVisible = False
        '
        'EmptySpaceItem7
        '
        EmptySpaceItem7.AllowHotTrack = False
        EmptySpaceItem7.Location = New System.Drawing.Point(0, 113)
        EmptySpaceItem7.Name = "EmptySpaceItem7"
        EmptySpaceItem7.Size = New System.Drawing.Size(1248, 21)
        EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem9
        '
        EmptySpaceItem9.AllowHotTrack = False
        EmptySpaceItem9.Location = New System.Drawing.Point(907, 0)
        EmptySpaceItem9.Name = "EmptySpaceItem9"
        EmptySpaceItem9.Size = New System.Drawing.Size(341, 113)
        EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup13
        '
        LayoutControlGroup13.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem31, LayoutControlItem30, LayoutControlItem29, SimpleLabelItem1, EmptySpaceItem8})
        LayoutControlGroup13.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup13.Name = "LayoutControlGroup13"
        LayoutControlGroup13.Size = New System.Drawing.Size(301, 113)
        LayoutControlGroup13.Text = "Kodu"
        LayoutControlGroup13.TextVisible = False
        '
        'LayoutControlItem31
        '
        LayoutControlItem31.Control = CSNFISONAYKOD
        LayoutControlItem31.Location = New System.Drawing.Point(0, 65)
        LayoutControlItem31.Name = "LayoutControlItem31"
        LayoutControlItem31.Size = New System.Drawing.Size(277, 24)
        LayoutControlItem31.Text = "Onaylayan"
        LayoutControlItem31.TextSize = New System.Drawing.Size(61, 13)
        '
        'LayoutControlItem30
        '
        LayoutControlItem30.Control = CSNFISKONTKOD
        LayoutControlItem30.Location = New System.Drawing.Point(0, 41)
        LayoutControlItem30.Name = "LayoutControlItem30"
        LayoutControlItem30.Size = New System.Drawing.Size(277, 24)
        LayoutControlItem30.Text = "Kontrol Eden"
        LayoutControlItem30.TextSize = New System.Drawing.Size(61, 13)
        '
        'LayoutControlItem29
        '
        LayoutControlItem29.Control = CSNFISHAZKOD
        LayoutControlItem29.Location = New System.Drawing.Point(0, 17)
        LayoutControlItem29.Name = "LayoutControlItem29"
        LayoutControlItem29.Size = New System.Drawing.Size(277, 24)
        LayoutControlItem29.Text = "Hazırlayan"
        LayoutControlItem29.TextSize = New System.Drawing.Size(61, 13)
        '
        'SimpleLabelItem1
        '
        SimpleLabelItem1.AllowHotTrack = False
        SimpleLabelItem1.AppearanceItemCaption.Options.UseTextOptions = True
        SimpleLabelItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SimpleLabelItem1.Location = New System.Drawing.Point(67, 0)
        SimpleLabelItem1.Name = "SimpleLabelItem1"
        SimpleLabelItem1.Size = New System.Drawing.Size(210, 17)
        SimpleLabelItem1.Text = "KOD"
        SimpleLabelItem1.TextSize = New System.Drawing.Size(61, 13)
        '
        'EmptySpaceItem8
        '
        EmptySpaceItem8.AllowHotTrack = False
        EmptySpaceItem8.Location = New System.Drawing.Point(0, 0)
        EmptySpaceItem8.MaxSize = New System.Drawing.Size(67, 0)
        EmptySpaceItem8.MinSize = New System.Drawing.Size(67, 10)
        EmptySpaceItem8.Name = "EmptySpaceItem8"
        EmptySpaceItem8.Size = New System.Drawing.Size(67, 17)
        EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup14
        '
        LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem34, LayoutControlItem33, LayoutControlItem32, SimpleLabelItem2})
        LayoutControlGroup14.Location = New System.Drawing.Point(301, 0)
        LayoutControlGroup14.Name = "LayoutControlGroup14"
        LayoutControlGroup14.Size = New System.Drawing.Size(228, 113)
        LayoutControlGroup14.Text = "Tarih"
        LayoutControlGroup14.TextVisible = False
        '
        'LayoutControlItem34
        '
        LayoutControlItem34.Control = CSNFISONAYTAR
        LayoutControlItem34.Location = New System.Drawing.Point(0, 65)
        LayoutControlItem34.Name = "LayoutControlItem34"
        LayoutControlItem34.Size = New System.Drawing.Size(204, 24)
        LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem34.TextVisible = False
        '
        'LayoutControlItem33
        '
        LayoutControlItem33.Control = CSNFISKONTTAR
        LayoutControlItem33.Location = New System.Drawing.Point(0, 41)
        LayoutControlItem33.Name = "LayoutControlItem33"
        LayoutControlItem33.Size = New System.Drawing.Size(204, 24)
        LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem32
        '
        LayoutControlItem32.Control = CSNFISHAZTAR
        LayoutControlItem32.Location = New System.Drawing.Point(0, 17)
        LayoutControlItem32.Name = "LayoutControlItem32"
        LayoutControlItem32.Size = New System.Drawing.Size(204, 24)
        LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem32.TextVisible = False
        '
        'SimpleLabelItem2
        '
        SimpleLabelItem2.AllowHotTrack = False
        SimpleLabelItem2.AppearanceItemCaption.Options.UseTextOptions = True
        SimpleLabelItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SimpleLabelItem2.Location = New System.Drawing.Point(0, 0)
        SimpleLabelItem2.Name = "SimpleLabelItem2"
        SimpleLabelItem2.Size = New System.Drawing.Size(204, 17)
        SimpleLabelItem2.Text = "TARİH"
        SimpleLabelItem2.TextSize = New System.Drawing.Size(61, 13)
        '
        'LayoutControlGroup15
        '
        LayoutControlGroup15.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem37, LayoutControlItem36, LayoutControlItem35, SimpleLabelItem3})
        LayoutControlGroup15.Location = New System.Drawing.Point(529, 0)
        LayoutControlGroup15.Name = "LayoutControlGroup15"
        LayoutControlGroup15.Size = New System.Drawing.Size(378, 113)
        LayoutControlGroup15.Text = "Açıklama"
        LayoutControlGroup15.TextVisible = False
        '
        'LayoutControlItem37
        '
        LayoutControlItem37.Control = CSNFISONAYNOT
        LayoutControlItem37.Location = New System.Drawing.Point(0, 65)
        LayoutControlItem37.Name = "LayoutControlItem37"
        LayoutControlItem37.Size = New System.Drawing.Size(354, 24)
        LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem36
        '
        LayoutControlItem36.Control = CSNFISKONTNOT
        LayoutControlItem36.Location = New System.Drawing.Point(0, 41)
        LayoutControlItem36.Name = "LayoutControlItem36"
        LayoutControlItem36.Size = New System.Drawing.Size(354, 24)
        LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem35
        '
        LayoutControlItem35.Control = CSNFISHAZNOT
        LayoutControlItem35.Location = New System.Drawing.Point(0, 17)
        LayoutControlItem35.Name = "LayoutControlItem35"
        LayoutControlItem35.Size = New System.Drawing.Size(354, 24)
        LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem35.TextVisible = False
        '
        'SimpleLabelItem3
        '
        SimpleLabelItem3.AllowHotTrack = False
        SimpleLabelItem3.AppearanceItemCaption.Options.UseTextOptions = True
        SimpleLabelItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SimpleLabelItem3.Location = New System.Drawing.Point(0, 0)
        SimpleLabelItem3.Name = "SimpleLabelItem3"
        SimpleLabelItem3.Size = New System.Drawing.Size(354, 17)
        SimpleLabelItem3.Text = "AÇIKLAMA"
        SimpleLabelItem3.TextSize = New System.Drawing.Size(61, 13)
        '
        'XtraTabPage6
        '
        XtraTabPage6.Controls.Add(LayoutControl5)
        XtraTabPage6.Name = "XtraTabPage6"
        XtraTabPage6.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage6.Text = "Peşinat/Döviz Bilgileri"
        '
        'LayoutControl5
        '
        LayoutControl5.Controls.Add(CSNFISPESDOVTUTAR)
        LayoutControl5.Controls.Add(CSNFISPESINATTUT)
        LayoutControl5.Controls.Add(CSNFISDOVTOP)
        LayoutControl5.Controls.Add(CSNFISPESDOVTUR)
        LayoutControl5.Controls.Add(CSNFISPESDOVKOD)
        LayoutControl5.Controls.Add(CSNFISDOVTAR)
        LayoutControl5.Controls.Add(CSNFISDOVKOD)
        LayoutControl5.Controls.Add(CSNFISDOVKUR)
        LayoutControl5.Controls.Add(CSNFISDOVTUR)
        LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl5.Location = New System.Drawing.Point(0, 0)
        LayoutControl5.Name = "LayoutControl5"
        LayoutControl5.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(630, 109, 650, 400)
        LayoutControl5.Root = LayoutControlGroup17
        LayoutControl5.Size = New System.Drawing.Size(1268, 154)
        LayoutControl5.TabIndex = 2
        LayoutControl5.Text = "LayoutControl5"
        '
        'CSNFISPESDOVTUTAR
        '
        CSNFISPESDOVTUTAR.EnterMoveNextControl = True
        CSNFISPESDOVTUTAR.Location = New System.Drawing.Point(810, 93)
        CSNFISPESDOVTUTAR.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVTUTAR.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVTUTAR.Name = "CSNFISPESDOVTUTAR"
        CSNFISPESDOVTUTAR.Properties.DisplayFormat.FormatString = "n2"
        CSNFISPESDOVTUTAR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISPESDOVTUTAR.Properties.EditFormat.FormatString = "n2"
        CSNFISPESDOVTUTAR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISPESDOVTUTAR.Properties.Mask.EditMask = "n2"
        CSNFISPESDOVTUTAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISPESDOVTUTAR.Properties.Mask.UseMaskAsDisplayFormat = True
        CSNFISPESDOVTUTAR.Properties.NullText = "0.00"
        CSNFISPESDOVTUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISPESDOVTUTAR.Size = New System.Drawing.Size(130, 20)
        CSNFISPESDOVTUTAR.StyleController = LayoutControl5
        CSNFISPESDOVTUTAR.TabIndex = 3
        '
        'CSNFISPESINATTUT
        '
        CSNFISPESINATTUT.EnterMoveNextControl = True
        CSNFISPESINATTUT.Location = New System.Drawing.Point(586, 45)
        CSNFISPESINATTUT.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISPESINATTUT.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISPESINATTUT.Name = "CSNFISPESINATTUT"
        CSNFISPESINATTUT.Properties.DisplayFormat.FormatString = "n2"
        CSNFISPESINATTUT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISPESINATTUT.Properties.EditFormat.FormatString = "n2"
        CSNFISPESINATTUT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISPESINATTUT.Properties.Mask.EditMask = "n2"
        CSNFISPESINATTUT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISPESINATTUT.Properties.Mask.UseMaskAsDisplayFormat = True
        CSNFISPESINATTUT.Properties.NullText = "0.00"
        CSNFISPESINATTUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISPESINATTUT.Size = New System.Drawing.Size(130, 20)
        CSNFISPESINATTUT.StyleController = LayoutControl5
        CSNFISPESINATTUT.TabIndex = 0
        '
        'CSNFISDOVTOP
        '
        CSNFISDOVTOP.EnterMoveNextControl = True
        CSNFISDOVTOP.Location = New System.Drawing.Point(338, 69)
        CSNFISDOVTOP.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTOP.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTOP.Name = "CSNFISDOVTOP"
        CSNFISDOVTOP.Properties.DisplayFormat.FormatString = "n2"
        CSNFISDOVTOP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISDOVTOP.Properties.EditFormat.FormatString = "n2"
        CSNFISDOVTOP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISDOVTOP.Properties.Mask.EditMask = "n2"
        CSNFISDOVTOP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISDOVTOP.Properties.Mask.UseMaskAsDisplayFormat = True
        CSNFISDOVTOP.Properties.NullText = "0.00"
        CSNFISDOVTOP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISDOVTOP.Size = New System.Drawing.Size(130, 20)
        CSNFISDOVTOP.StyleController = LayoutControl5
        CSNFISDOVTOP.TabIndex = 4
        '
        'CSNFISPESDOVTUR
        '
        CSNFISPESDOVTUR.EnterMoveNextControl = True
        CSNFISPESDOVTUR.Location = New System.Drawing.Point(810, 69)
        CSNFISPESDOVTUR.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVTUR.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVTUR.Name = "CSNFISPESDOVTUR"
        CSNFISPESDOVTUR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISPESDOVTUR.Size = New System.Drawing.Size(130, 20)
        CSNFISPESDOVTUR.StyleController = LayoutControl5
        CSNFISPESDOVTUR.TabIndex = 2
        '
        'CSNFISPESDOVKOD
        '
        CSNFISPESDOVKOD.EnterMoveNextControl = True
        CSNFISPESDOVKOD.Location = New System.Drawing.Point(810, 45)
        CSNFISPESDOVKOD.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVKOD.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISPESDOVKOD.Name = "CSNFISPESDOVKOD"
        CSNFISPESDOVKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISPESDOVKOD.Size = New System.Drawing.Size(130, 20)
        CSNFISPESDOVKOD.StyleController = LayoutControl5
        CSNFISPESDOVKOD.TabIndex = 1
        '
        'CSNFISDOVTAR
        '
        CSNFISDOVTAR.EditValue = Nothing
        CSNFISDOVTAR.EnterMoveNextControl = True
        CSNFISDOVTAR.Location = New System.Drawing.Point(114, 45)
        CSNFISDOVTAR.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTAR.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISDOVTAR.Name = "CSNFISDOVTAR"
        CSNFISDOVTAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISDOVTAR.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISDOVTAR.Properties.DisplayFormat.FormatString = ""
        CSNFISDOVTAR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    End Sub

End Class
