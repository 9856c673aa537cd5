Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    'Bu alt yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisinde değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FrmCsnFis))
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions14 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions15 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions16 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim breadCrumbNode3 As DevExpress.XtraEditors.BreadCrumbNode = New DevExpress.XtraEditors.BreadCrumbNode()
        barDockControlTop.CausesValidation = False
        barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        barDockControlTop.Location = New System.Drawing.Point(0, 0)
        barDockControlTop.Manager = BarManager1
        barDockControlTop.Size = New System.Drawing.Size(1270, 32)
        barDockControlBottom.CausesValidation = False
        barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        barDockControlBottom.Location = New System.Drawing.Point(0, 629)
        barDockControlBottom.Manager = BarManager1
        barDockControlBottom.Size = New System.Drawing.Size(1270, 0)
        barDockControlLeft.CausesValidation = False
        barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        barDockControlLeft.Location = New System.Drawing.Point(0, 32)
        barDockControlLeft.Manager = BarManager1
        barDockControlLeft.Size = New System.Drawing.Size(0, 597)
        barDockControlRight.CausesValidation = False
        barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        barDockControlRight.Location = New System.Drawing.Point(1270, 32)
        barDockControlRight.Manager = BarManager1
        barDockControlRight.Size = New System.Drawing.Size(0, 597)
        XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        XtraTabControl1.Location = New System.Drawing.Point(0, 32)
        XtraTabControl1.MaxTabPageWidth = 150
        XtraTabControl1.Name = "XtraTabControl1"
        XtraTabControl1.PaintStyleName = "PropertyView"
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        XtraTabControl1.Size = New System.Drawing.Size(1270, 175)
        XtraTabControl1.TabIndex = 8
        XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {XtraTabPage1, XtraTabPage2, XtraTabPage3, XtraTabPage4, XtraTabPage6, XtraTabPage7, XtraTabPage10})
        XtraTabControl1.TabPageWidth = 130
        '
        'XtraTabPage1
        '
        XtraTabPage1.Controls.Add(LayoutControl1)
        XtraTabPage1.Name = "XtraTabPage1"
        XtraTabPage1.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage1.Text = "Fiş Bilgileri"
        '
        'LayoutControl1
        '
        LayoutControl1.Controls.Add(CSNFISTAR)
        LayoutControl1.Controls.Add(txtdurum)
        LayoutControl1.Controls.Add(txtsirket)
        LayoutControl1.Controls.Add(CSNFISKARTTIP)
        LayoutControl1.Controls.Add(CSNFISOZKOD3)
        LayoutControl1.Controls.Add(CSNFISOZKOD2)
        LayoutControl1.Controls.Add(CSNFISOZKOD1)
        LayoutControl1.Controls.Add(CSNFISPOZKOD)
        LayoutControl1.Controls.Add(CSNFISEVRAKNO3)
        LayoutControl1.Controls.Add(CSNFISEVRAKNO1)
        LayoutControl1.Controls.Add(CSNFISKARTUNVAN)
        LayoutControl1.Controls.Add(CSNFISKARTKOD)
        LayoutControl1.Controls.Add(CSNFISEVRAKNO2)
        LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl1.Location = New System.Drawing.Point(0, 0)
        LayoutControl1.Name = "LayoutControl1"
        LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(630, 95, 650, 400)
        LayoutControl1.Root = LayoutControlGroup1
        LayoutControl1.Size = New System.Drawing.Size(1268, 154)
        LayoutControl1.TabIndex = 12
        LayoutControl1.Text = "LayoutControl1"
        '
        'CSNFISTAR
        '
        CSNFISTAR.EnterMoveNextControl = True
        CSNFISTAR.Location = New System.Drawing.Point(105, 24)
        CSNFISTAR.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISTAR.MenuManager = BarManager1
        CSNFISTAR.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISTAR.Name = "CSNFISTAR"
        EditorButtonImageOptions11.Image = CType(resources.GetObject("EditorButtonImageOptions2.Image"), System.Drawing.Image)
        CSNFISTAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISTAR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        CSNFISTAR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        CSNFISTAR.Properties.Mask.EditMask = "dd.MM.yyyy"
        CSNFISTAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        CSNFISTAR.Properties.Mask.UseMaskAsDisplayFormat = True
        CSNFISTAR.Properties.MaxLength = 10
        CSNFISTAR.Size = New System.Drawing.Size(150, 24)
        CSNFISTAR.StyleController = LayoutControl1
        CSNFISTAR.TabIndex = 13
        '
        'txtdurum
        '
        txtdurum.EnterMoveNextControl = True
        txtdurum.Location = New System.Drawing.Point(563, 24)
        txtdurum.Name = "txtdurum"
        txtdurum.Properties.HideSelection = False
        txtdurum.Size = New System.Drawing.Size(93, 20)
        txtdurum.StyleController = LayoutControl1
        txtdurum.TabIndex = 1
        txtdurum.Visible = False
        '
        'txtsirket
        '
        txtsirket.Location = New System.Drawing.Point(563, 96)
        txtsirket.MenuManager = BarManager1
        txtsirket.Name = "txtsirket"
        txtsirket.Properties.Caption = "CheckEdit2"
        txtsirket.Size = New System.Drawing.Size(191, 20)
        txtsirket.StyleController = LayoutControl1
        txtsirket.TabIndex = 11
        '
        'CSNFISKARTTIP
        '
        CSNFISKARTTIP.EnterMoveNextControl = True
        CSNFISKARTTIP.Location = New System.Drawing.Point(364, 24)
        CSNFISKARTTIP.MaximumSize = New System.Drawing.Size(195, 0)
        CSNFISKARTTIP.MenuManager = BarManager1
        CSNFISKARTTIP.MinimumSize = New System.Drawing.Size(195, 0)
        CSNFISKARTTIP.Name = "CSNFISKARTTIP"
        CSNFISKARTTIP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISKARTTIP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        CSNFISKARTTIP.Size = New System.Drawing.Size(195, 20)
        CSNFISKARTTIP.StyleController = LayoutControl1
        CSNFISKARTTIP.TabIndex = 4
        '
        'CSNFISOZKOD3
        '
        CSNFISOZKOD3.EnterMoveNextControl = True
        CSNFISOZKOD3.Location = New System.Drawing.Point(863, 93)
        CSNFISOZKOD3.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD3.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD3.Name = "CSNFISOZKOD3"
        CSNFISOZKOD3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISOZKOD3.Properties.MaxLength = 10
        CSNFISOZKOD3.Size = New System.Drawing.Size(130, 20)
        CSNFISOZKOD3.StyleController = LayoutControl1
        CSNFISOZKOD3.TabIndex = 2
        '
        'CSNFISOZKOD2
        '
        CSNFISOZKOD2.EnterMoveNextControl = True
        CSNFISOZKOD2.Location = New System.Drawing.Point(863, 69)
        CSNFISOZKOD2.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD2.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD2.Name = "CSNFISOZKOD2"
        CSNFISOZKOD2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISOZKOD2.Properties.MaxLength = 10
        CSNFISOZKOD2.Size = New System.Drawing.Size(130, 20)
        CSNFISOZKOD2.StyleController = LayoutControl1
        CSNFISOZKOD2.TabIndex = 1
        '
        'CSNFISOZKOD1
        '
        CSNFISOZKOD1.EnterMoveNextControl = True
        CSNFISOZKOD1.Location = New System.Drawing.Point(863, 45)
        CSNFISOZKOD1.MaximumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD1.MinimumSize = New System.Drawing.Size(130, 0)
        CSNFISOZKOD1.Name = "CSNFISOZKOD1"
        CSNFISOZKOD1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISOZKOD1.Properties.MaxLength = 10
        CSNFISOZKOD1.Size = New System.Drawing.Size(130, 20)
        CSNFISOZKOD1.StyleController = LayoutControl1
        CSNFISOZKOD1.TabIndex = 0
        '
        'CSNFISPOZKOD
        '
        CSNFISPOZKOD.EnterMoveNextControl = True
        CSNFISPOZKOD.Location = New System.Drawing.Point(364, 96)
        CSNFISPOZKOD.MaximumSize = New System.Drawing.Size(195, 0)
        CSNFISPOZKOD.MinimumSize = New System.Drawing.Size(195, 0)
        CSNFISPOZKOD.Name = "CSNFISPOZKOD"
        CSNFISPOZKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        CSNFISPOZKOD.Size = New System.Drawing.Size(195, 20)
        CSNFISPOZKOD.StyleController = LayoutControl1
        CSNFISPOZKOD.TabIndex = 7
        '
        'CSNFISEVRAKNO3
        '
        CSNFISEVRAKNO3.EnterMoveNextControl = True
        CSNFISEVRAKNO3.Location = New System.Drawing.Point(105, 100)
        CSNFISEVRAKNO3.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO3.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO3.Name = "CSNFISEVRAKNO3"
        CSNFISEVRAKNO3.Size = New System.Drawing.Size(150, 20)
        CSNFISEVRAKNO3.StyleController = LayoutControl1
        CSNFISEVRAKNO3.TabIndex = 3
        '
        'CSNFISEVRAKNO1
        '
        CSNFISEVRAKNO1.EnterMoveNextControl = True
        CSNFISEVRAKNO1.Location = New System.Drawing.Point(105, 52)
        CSNFISEVRAKNO1.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO1.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO1.Name = "CSNFISEVRAKNO1"
        CSNFISEVRAKNO1.Size = New System.Drawing.Size(150, 20)
        CSNFISEVRAKNO1.StyleController = LayoutControl1
        CSNFISEVRAKNO1.TabIndex = 1
        '
        'CSNFISKARTUNVAN
        '
        CSNFISKARTUNVAN.EnterMoveNextControl = True
        CSNFISKARTUNVAN.Location = New System.Drawing.Point(364, 72)
        CSNFISKARTUNVAN.MaximumSize = New System.Drawing.Size(390, 0)
        CSNFISKARTUNVAN.MinimumSize = New System.Drawing.Size(390, 0)
        CSNFISKARTUNVAN.Name = "CSNFISKARTUNVAN"
        CSNFISKARTUNVAN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISKARTUNVAN.Size = New System.Drawing.Size(390, 20)
        CSNFISKARTUNVAN.StyleController = LayoutControl1
        CSNFISKARTUNVAN.TabIndex = 6
        '
        'CSNFISKARTKOD
        '
        CSNFISKARTKOD.EnterMoveNextControl = True
        CSNFISKARTKOD.Location = New System.Drawing.Point(364, 48)
        CSNFISKARTKOD.MaximumSize = New System.Drawing.Size(390, 0)
        CSNFISKARTKOD.MinimumSize = New System.Drawing.Size(390, 0)
        CSNFISKARTKOD.Name = "CSNFISKARTKOD"
        CSNFISKARTKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CSNFISKARTKOD.Size = New System.Drawing.Size(390, 20)
        CSNFISKARTKOD.StyleController = LayoutControl1
        CSNFISKARTKOD.TabIndex = 5
        '
        'CSNFISEVRAKNO2
        '
        CSNFISEVRAKNO2.EnterMoveNextControl = True
        CSNFISEVRAKNO2.Location = New System.Drawing.Point(105, 76)
        CSNFISEVRAKNO2.MaximumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO2.MinimumSize = New System.Drawing.Size(150, 0)
        CSNFISEVRAKNO2.Name = "CSNFISEVRAKNO2"
        CSNFISEVRAKNO2.Size = New System.Drawing.Size(150, 20)
        CSNFISEVRAKNO2.StyleController = LayoutControl1
        CSNFISEVRAKNO2.TabIndex = 2
        '
        'LayoutControlGroup1
        '
        LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        LayoutControlGroup1.GroupBordersVisible = False
        LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlGroup2, LayoutControlGroup3, LayoutControlGroup4, EmptySpaceItem3, EmptySpaceItem16})
        LayoutControlGroup1.Name = "Root"
        LayoutControlGroup1.Size = New System.Drawing.Size(1268, 154)
        LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem9, LayoutControlItem10, LayoutControlItem11})
        LayoutControlGroup2.Location = New System.Drawing.Point(758, 0)
        LayoutControlGroup2.Name = "LayoutControlGroup2"
        LayoutControlGroup2.Size = New System.Drawing.Size(239, 124)
        LayoutControlGroup2.Text = "Özel Kodlar"
        '
        'LayoutControlItem9
        '
        LayoutControlItem9.Control = CSNFISOZKOD1
        LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem9.Name = "LayoutControlItem9"
        LayoutControlItem9.Size = New System.Drawing.Size(215, 24)
        LayoutControlItem9.Text = "Fiş Özel Kod 1"
        LayoutControlItem9.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem10
        '
        LayoutControlItem10.Control = CSNFISOZKOD2
        LayoutControlItem10.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem10.Name = "LayoutControlItem10"
        LayoutControlItem10.Size = New System.Drawing.Size(215, 24)
        LayoutControlItem10.Text = "Fiş Özel Kod 2"
        LayoutControlItem10.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem11
        '
        LayoutControlItem11.Control = CSNFISOZKOD3
        LayoutControlItem11.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem11.Name = "LayoutControlItem11"
        LayoutControlItem11.Size = New System.Drawing.Size(215, 31)
        LayoutControlItem11.Text = "Fiş Özel Kod 3"
        LayoutControlItem11.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlGroup3
        '
        LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem8, lblcsnkodadi, lblcsnkod, LayoutControlItem5, EmptySpaceItem2, LayoutControlItem13, LayoutControlItem12})
        LayoutControlGroup3.Location = New System.Drawing.Point(259, 0)
        LayoutControlGroup3.Name = "LayoutControlGroup3"
        LayoutControlGroup3.Size = New System.Drawing.Size(499, 124)
        LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem8
        '
        LayoutControlItem8.Control = CSNFISPOZKOD
        LayoutControlItem8.Location = New System.Drawing.Point(0, 72)
        LayoutControlItem8.Name = "LayoutControlItem8"
        LayoutControlItem8.Size = New System.Drawing.Size(280, 28)
        LayoutControlItem8.Text = "Pozisyon Kodu"
        LayoutControlItem8.TextSize = New System.Drawing.Size(69, 13)
        '
        'lblcsnkodadi
        '
        lblcsnkodadi.Control = CSNFISKARTUNVAN
        lblcsnkodadi.Location = New System.Drawing.Point(0, 48)
        lblcsnkodadi.Name = "lblcsnkodadi"
        lblcsnkodadi.Size = New System.Drawing.Size(475, 24)
        lblcsnkodadi.Text = "Cari Adı"
        lblcsnkodadi.TextSize = New System.Drawing.Size(69, 13)
        '
        'lblcsnkod
        '
        lblcsnkod.Control = CSNFISKARTKOD
        lblcsnkod.Location = New System.Drawing.Point(0, 24)
        lblcsnkod.Name = "lblcsnkod"
        lblcsnkod.Size = New System.Drawing.Size(475, 24)
        lblcsnkod.Text = "Cari Kodu"
        lblcsnkod.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem5
        '
        LayoutControlItem5.Control = CSNFISKARTTIP
        LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem5.Name = "LayoutControlItem5"
        LayoutControlItem5.Size = New System.Drawing.Size(280, 24)
        LayoutControlItem5.Text = "Kart Tipi"
        LayoutControlItem5.TextSize = New System.Drawing.Size(69, 13)
        '
        'EmptySpaceItem2
        '
        EmptySpaceItem2.AllowHotTrack = False
        EmptySpaceItem2.Location = New System.Drawing.Point(377, 0)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New System.Drawing.Size(98, 24)
        EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem13
        '
        LayoutControlItem13.Control = txtdurum
        LayoutControlItem13.Location = New System.Drawing.Point(280, 0)
        LayoutControlItem13.Name = "LayoutControlItem13"
        LayoutControlItem13.Size = New System.Drawing.Size(97, 24)
        LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem13.TextVisible = False
        LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem12
        '
        LayoutControlItem12.Control = txtsirket
        LayoutControlItem12.Location = New System.Drawing.Point(280, 72)
        LayoutControlItem12.Name = "LayoutControlItem12"
        LayoutControlItem12.Size = New System.Drawing.Size(195, 28)
        LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem12.TextVisible = False
        '
        'LayoutControlGroup4
        '
        LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem4, LayoutControlItem3, LayoutControlItem2, LayoutControlItem1})
        LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup4.Name = "LayoutControlGroup4"
        LayoutControlGroup4.Size = New System.Drawing.Size(259, 124)
        LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem4
        '
        LayoutControlItem4.Control = CSNFISEVRAKNO3
        LayoutControlItem4.Location = New System.Drawing.Point(0, 76)
        LayoutControlItem4.Name = "LayoutControlItem4"
        LayoutControlItem4.Size = New System.Drawing.Size(235, 24)
        LayoutControlItem4.Text = "Evrak NO 3"
        LayoutControlItem4.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem3
        '
        LayoutControlItem3.Control = CSNFISEVRAKNO2
        LayoutControlItem3.Location = New System.Drawing.Point(0, 52)
        LayoutControlItem3.Name = "LayoutControlItem3"
        LayoutControlItem3.Size = New System.Drawing.Size(235, 24)
        LayoutControlItem3.Text = "Evrak No 2"
        LayoutControlItem3.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem2
        '
        LayoutControlItem2.Control = CSNFISEVRAKNO1
        LayoutControlItem2.Location = New System.Drawing.Point(0, 28)
        LayoutControlItem2.Name = "LayoutControlItem2"
        LayoutControlItem2.Size = New System.Drawing.Size(235, 24)
        LayoutControlItem2.Text = "Evrak No 1"
        LayoutControlItem2.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem1
        '
        LayoutControlItem1.Control = CSNFISTAR
        LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem1.Name = "LayoutControlItem1"
        LayoutControlItem1.Size = New System.Drawing.Size(235, 28)
        LayoutControlItem1.Text = "Tarih"
        LayoutControlItem1.TextSize = New System.Drawing.Size(69, 13)
        '
        'EmptySpaceItem3
        '
        EmptySpaceItem3.AllowHotTrack = False
        EmptySpaceItem3.Location = New System.Drawing.Point(997, 0)
        EmptySpaceItem3.Name = "EmptySpaceItem3"
        EmptySpaceItem3.Size = New System.Drawing.Size(251, 134)
        EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem16
        '
        EmptySpaceItem16.AllowHotTrack = False
        EmptySpaceItem16.Location = New System.Drawing.Point(0, 124)
        EmptySpaceItem16.Name = "EmptySpaceItem16"
        EmptySpaceItem16.Size = New System.Drawing.Size(997, 10)
        EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage2
        '
        XtraTabPage2.Controls.Add(LayoutControl2)
        XtraTabPage2.Name = "XtraTabPage2"
        XtraTabPage2.Size = New System.Drawing.Size(1268, 154)
        XtraTabPage2.Text = "Ek Bilgiler"
        '
        'LayoutControl2
        '
        LayoutControl2.Controls.Add(CSNFISDISKOD)
        LayoutControl2.Controls.Add(CSNFISORTVADE)
        LayoutControl2.Controls.Add(CSNFISISYKOD)
        LayoutControl2.Controls.Add(CSNFISDISTIP)
        LayoutControl2.Controls.Add(CSNFISSEVNO)
        LayoutControl2.Controls.Add(CSNFISGIDERTUT)
        LayoutControl2.Controls.Add(CSNFISGELIRTUT)
        LayoutControl2.Controls.Add(CSNFISMASMER)
        LayoutControl2.Controls.Add(CSNFISACIKLAMA2)
        LayoutControl2.Controls.Add(CSNFISACIKLAMA3)
        LayoutControl2.Controls.Add(CSNFISACIKLAMA1)
        LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        LayoutControl2.Location = New System.Drawing.Point(0, 0)
        LayoutControl2.Name = "LayoutControl2"
        LayoutControl2.Root = LayoutControlGroup5
        LayoutControl2.Size = New System.Drawing.Size(1268, 154)
        LayoutControl2.TabIndex = 4
        LayoutControl2.Text = "LayoutControl2"
        '
        'CSNFISDISKOD
        '
        CSNFISDISKOD.EnterMoveNextControl = True
        CSNFISDISKOD.Location = New System.Drawing.Point(990, 71)
        CSNFISDISKOD.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISDISKOD.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISDISKOD.Name = "CSNFISDISKOD"
        CSNFISDISKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISDISKOD.Properties.MaxLength = 10
        CSNFISDISKOD.Size = New System.Drawing.Size(135, 20)
        CSNFISDISKOD.StyleController = LayoutControl2
        CSNFISDISKOD.TabIndex = 1
        '
        'CSNFISORTVADE
        '
        CSNFISORTVADE.EnterMoveNextControl = True
        CSNFISORTVADE.Location = New System.Drawing.Point(496, 45)
        CSNFISORTVADE.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISORTVADE.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISORTVADE.Name = "CSNFISORTVADE"
        CSNFISORTVADE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISORTVADE.Properties.MaxLength = 10
        CSNFISORTVADE.Size = New System.Drawing.Size(135, 20)
        CSNFISORTVADE.StyleController = LayoutControl2
        CSNFISORTVADE.TabIndex = 0
        '
        'CSNFISISYKOD
        '
        CSNFISISYKOD.EnterMoveNextControl = True
        CSNFISISYKOD.Location = New System.Drawing.Point(496, 69)
        CSNFISISYKOD.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISISYKOD.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISISYKOD.Name = "CSNFISISYKOD"
        CSNFISISYKOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISISYKOD.Properties.MaxLength = 10
        CSNFISISYKOD.Size = New System.Drawing.Size(135, 20)
        CSNFISISYKOD.StyleController = LayoutControl2
        CSNFISISYKOD.TabIndex = 1
        '
        'CSNFISDISTIP
        '
        CSNFISDISTIP.EnterMoveNextControl = True
        CSNFISDISTIP.Location = New System.Drawing.Point(990, 45)
        CSNFISDISTIP.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISDISTIP.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISDISTIP.Name = "CSNFISDISTIP"
        CSNFISDISTIP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        CSNFISDISTIP.Properties.MaxLength = 10
        breadCrumbNode3.Caption = "Root"
        breadCrumbNode3.Value = "Root"
        CSNFISDISTIP.Properties.Nodes.AddRange(New DevExpress.XtraEditors.BreadCrumbNode() {breadCrumbNode3})
        CSNFISDISTIP.Size = New System.Drawing.Size(135, 22)
        CSNFISDISTIP.StyleController = LayoutControl2
        CSNFISDISTIP.TabIndex = 0
        '
        'CSNFISSEVNO
        '
        CSNFISSEVNO.EditValue = "0"
        CSNFISSEVNO.EnterMoveNextControl = True
        CSNFISSEVNO.Location = New System.Drawing.Point(743, 93)
        CSNFISSEVNO.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISSEVNO.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISSEVNO.Name = "CSNFISSEVNO"
        CSNFISSEVNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        CSNFISSEVNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        CSNFISSEVNO.Properties.Appearance.Options.UseBackColor = True
        CSNFISSEVNO.Properties.Appearance.Options.UseForeColor = True
        CSNFISSEVNO.Properties.DisplayFormat.FormatString = "n0"
        CSNFISSEVNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISSEVNO.Properties.EditFormat.FormatString = "n0"
        CSNFISSEVNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISSEVNO.Properties.MaxLength = 10
        CSNFISSEVNO.Properties.ReadOnly = True
        CSNFISSEVNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISSEVNO.Size = New System.Drawing.Size(135, 20)
        CSNFISSEVNO.StyleController = LayoutControl2
        CSNFISSEVNO.TabIndex = 2
        '
        'CSNFISGIDERTUT
        '
        CSNFISGIDERTUT.EnterMoveNextControl = True
        CSNFISGIDERTUT.Location = New System.Drawing.Point(743, 69)
        CSNFISGIDERTUT.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISGIDERTUT.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISGIDERTUT.Name = "CSNFISGIDERTUT"
        CSNFISGIDERTUT.Properties.DisplayFormat.FormatString = "N2"
        CSNFISGIDERTUT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISGIDERTUT.Properties.EditFormat.FormatString = "N2"
        CSNFISGIDERTUT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISGIDERTUT.Properties.Mask.EditMask = "N2"
        CSNFISGIDERTUT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISGIDERTUT.Properties.MaxLength = 10
        CSNFISGIDERTUT.Properties.NullText = "0.00"
        CSNFISGIDERTUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISGIDERTUT.Size = New System.Drawing.Size(135, 20)
        CSNFISGIDERTUT.StyleController = LayoutControl2
        CSNFISGIDERTUT.TabIndex = 1
        '
        'CSNFISGELIRTUT
        '
        CSNFISGELIRTUT.EnterMoveNextControl = True
        CSNFISGELIRTUT.Location = New System.Drawing.Point(743, 45)
        CSNFISGELIRTUT.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISGELIRTUT.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISGELIRTUT.Name = "CSNFISGELIRTUT"
        CSNFISGELIRTUT.Properties.DisplayFormat.FormatString = "N2"
        CSNFISGELIRTUT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISGELIRTUT.Properties.EditFormat.FormatString = "N2"
        CSNFISGELIRTUT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CSNFISGELIRTUT.Properties.Mask.EditMask = "N2"
        CSNFISGELIRTUT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        CSNFISGELIRTUT.Properties.MaxLength = 10
        CSNFISGELIRTUT.Properties.NullText = "0.00"
        CSNFISGELIRTUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CSNFISGELIRTUT.Size = New System.Drawing.Size(135, 20)
        CSNFISGELIRTUT.StyleController = LayoutControl2
        CSNFISGELIRTUT.TabIndex = 0
        '
        'CSNFISMASMER
        '
        CSNFISMASMER.EnterMoveNextControl = True
        CSNFISMASMER.Location = New System.Drawing.Point(496, 93)
        CSNFISMASMER.MaximumSize = New System.Drawing.Size(135, 0)
        CSNFISMASMER.MinimumSize = New System.Drawing.Size(135, 0)
        CSNFISMASMER.Name = "CSNFISMASMER"
        CSNFISMASMER.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CSNFISMASMER.Properties.MaxLength = 10
        CSNFISMASMER.Size = New System.Drawing.Size(135, 20)
        CSNFISMASMER.StyleController = LayoutControl2
        CSNFISMASMER.TabIndex = 2
        '
        'CSNFISACIKLAMA2
        '
        CSNFISACIKLAMA2.EnterMoveNextControl = True
        CSNFISACIKLAMA2.Location = New System.Drawing.Point(108, 69)
        CSNFISACIKLAMA2.Name = "CSNFISACIKLAMA2"
        CSNFISACIKLAMA2.Properties.MaxLength = 80
        CSNFISACIKLAMA2.Size = New System.Drawing.Size(276, 20)
        CSNFISACIKLAMA2.StyleController = LayoutControl2
        CSNFISACIKLAMA2.TabIndex = 1
        '
        'CSNFISACIKLAMA3
        '
        CSNFISACIKLAMA3.EnterMoveNextControl = True
        CSNFISACIKLAMA3.Location = New System.Drawing.Point(108, 93)
        CSNFISACIKLAMA3.Name = "CSNFISACIKLAMA3"
        CSNFISACIKLAMA3.Properties.MaxLength = 80
        CSNFISACIKLAMA3.Size = New System.Drawing.Size(276, 20)
        CSNFISACIKLAMA3.StyleController = LayoutControl2
        CSNFISACIKLAMA3.TabIndex = 2
        '
        'CSNFISACIKLAMA1
        '
        CSNFISACIKLAMA1.EnterMoveNextControl = True
        CSNFISACIKLAMA1.Location = New System.Drawing.Point(108, 45)
        CSNFISACIKLAMA1.Name = "CSNFISACIKLAMA1"
        CSNFISACIKLAMA1.Properties.MaxLength = 80
        CSNFISACIKLAMA1.Size = New System.Drawing.Size(276, 20)
        CSNFISACIKLAMA1.StyleController = LayoutControl2
        CSNFISACIKLAMA1.TabIndex = 0
        '
        'LayoutControlGroup5
        '
        LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        LayoutControlGroup5.GroupBordersVisible = False
        LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {EmptySpaceItem1, LayoutControlGroup6, LayoutControlGroup7, LayoutControlGroup8, EmptySpaceItem6, LayoutControlGroup9, EmptySpaceItem17})
        LayoutControlGroup5.Name = "LayoutControlGroup5"
        LayoutControlGroup5.Size = New System.Drawing.Size(1268, 154)
        LayoutControlGroup5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        EmptySpaceItem1.AllowHotTrack = False
        EmptySpaceItem1.Location = New System.Drawing.Point(0, 117)
        EmptySpaceItem1.Name = "EmptySpaceItem1"
        EmptySpaceItem1.Size = New System.Drawing.Size(1248, 17)
        EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup6
        '
        LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem14, LayoutControlItem7, LayoutControlItem6})
        LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup6.Name = "LayoutControlGroup6"
        LayoutControlGroup6.Size = New System.Drawing.Size(388, 117)
        LayoutControlGroup6.Text = "Açıklamalar"
        '
        'LayoutControlItem14
        '
        LayoutControlItem14.Control = CSNFISACIKLAMA3
        LayoutControlItem14.Location = New System.Drawing.Point(0, 48)
        LayoutControlItem14.Name = "LayoutControlItem14"
        LayoutControlItem14.Size = New System.Drawing.Size(364, 24)
        LayoutControlItem14.Text = "Açıklama 3"
        LayoutControlItem14.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem7
        '
        LayoutControlItem7.Control = CSNFISACIKLAMA2
        LayoutControlItem7.Location = New System.Drawing.Point(0, 24)
        LayoutControlItem7.Name = "LayoutControlItem7"
        LayoutControlItem7.Size = New System.Drawing.Size(364, 24)
        LayoutControlItem7.Text = "Açıklama 2"
        LayoutControlItem7.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem6
        '
        LayoutControlItem6.Control = CSNFISACIKLAMA1
        LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem6.Name = "LayoutControlItem6"
        LayoutControlItem6.Size = New System.Drawing.Size(364, 24)
        LayoutControlItem6.Text = "Açıklama 1"
        LayoutControlItem6.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlGroup7
        '
        LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem17, LayoutControlItem16, LayoutControlItem15})
        LayoutControlGroup7.Location = New System.Drawing.Point(388, 0)
        LayoutControlGroup7.Name = "LayoutControlGroup7"
        LayoutControlGroup7.Size = New System.Drawing.Size(247, 117)
        LayoutControlGroup7.Text = "..."
        '
        'LayoutControlItem17
        '
        LayoutControlItem17.Control = CSNFISMASMER
    End Sub

End Class
