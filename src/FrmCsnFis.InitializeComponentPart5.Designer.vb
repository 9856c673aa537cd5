Partial Class FrmCsnFis
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CSNFISMUHREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISMUHREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISMUHREFNO.Name = "CSNFISMUHREFNO"
        Me.CSNFISMUHREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CSNFISMUHREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CSNFISMUHREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISMUHREFNO.Properties.Appearance.Options.UseForeColor = True
        Me.CSNFISMUHREFNO.Properties.DisplayFormat.FormatString = "N0"
        Me.CSNFISMUHREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISMUHREFNO.Properties.EditFormat.FormatString = "N0"
        Me.CSNFISMUHREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISMUHREFNO.Properties.Mask.EditMask = "N0"
        Me.CSNFISMUHREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CSNFISMUHREFNO.Properties.NullText = "0"
        Me.CSNFISMUHREFNO.Properties.ReadOnly = True
        Me.CSNFISMUHREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CSNFISMUHREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISMUHREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISMUHREFNO.TabIndex = 2
        '
        'CSNFISKASREFNO
        '
        Me.CSNFISKASREFNO.Location = New System.Drawing.Point(841, 29)
        Me.CSNFISKASREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISKASREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISKASREFNO.Name = "CSNFISKASREFNO"
        Me.CSNFISKASREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CSNFISKASREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CSNFISKASREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISKASREFNO.Properties.Appearance.Options.UseForeColor = True
        Me.CSNFISKASREFNO.Properties.DisplayFormat.FormatString = "N0"
        Me.CSNFISKASREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISKASREFNO.Properties.EditFormat.FormatString = "N0"
        Me.CSNFISKASREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISKASREFNO.Properties.Mask.EditMask = "N0"
        Me.CSNFISKASREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CSNFISKASREFNO.Properties.NullText = "0"
        Me.CSNFISKASREFNO.Properties.ReadOnly = True
        Me.CSNFISKASREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CSNFISKASREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISKASREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISKASREFNO.TabIndex = 3
        '
        'CSNFISCARREFNO
        '
        Me.CSNFISCARREFNO.Location = New System.Drawing.Point(465, 29)
        Me.CSNFISCARREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISCARREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISCARREFNO.Name = "CSNFISCARREFNO"
        Me.CSNFISCARREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CSNFISCARREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CSNFISCARREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISCARREFNO.Properties.Appearance.Options.UseForeColor = True
        Me.CSNFISCARREFNO.Properties.DisplayFormat.FormatString = "N0"
        Me.CSNFISCARREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISCARREFNO.Properties.EditFormat.FormatString = "N0"
        Me.CSNFISCARREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISCARREFNO.Properties.Mask.EditMask = "N0"
        Me.CSNFISCARREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CSNFISCARREFNO.Properties.NullText = "0"
        Me.CSNFISCARREFNO.Properties.ReadOnly = True
        Me.CSNFISCARREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CSNFISCARREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISCARREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISCARREFNO.TabIndex = 4
        '
        'CSNFISTRNTIPI
        '
        Me.CSNFISTRNTIPI.EditValue = Nothing
        Me.CSNFISTRNTIPI.Location = New System.Drawing.Point(277, 77)
        Me.CSNFISTRNTIPI.MaximumSize = New System.Drawing.Size(130, 0)
        Me.CSNFISTRNTIPI.MinimumSize = New System.Drawing.Size(130, 0)
        Me.CSNFISTRNTIPI.Name = "CSNFISTRNTIPI"
        Me.CSNFISTRNTIPI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.CSNFISTRNTIPI.Properties.Caption = "Transfer Edildi Mi?"
        Me.CSNFISTRNTIPI.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CSNFISTRNTIPI.Properties.ReadOnly = True
        Me.CSNFISTRNTIPI.Size = New System.Drawing.Size(130, 20)
        Me.CSNFISTRNTIPI.StyleController = Me.LayoutControl6
        Me.CSNFISTRNTIPI.TabIndex = 2
        '
        'CSNFISTRNREFNO
        '
        Me.CSNFISTRNREFNO.Location = New System.Drawing.Point(675, 77)
        Me.CSNFISTRNREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISTRNREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISTRNREFNO.Name = "CSNFISTRNREFNO"
        Me.CSNFISTRNREFNO.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CSNFISTRNREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISTRNREFNO.Properties.ReadOnly = True
        Me.CSNFISTRNREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISTRNREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISTRNREFNO.TabIndex = 9
        '
        'CSNFISVIRCARREFNO
        '
        Me.CSNFISVIRCARREFNO.Location = New System.Drawing.Point(559, 29)
        Me.CSNFISVIRCARREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISVIRCARREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISVIRCARREFNO.Name = "CSNFISVIRCARREFNO"
        Me.CSNFISVIRCARREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CSNFISVIRCARREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CSNFISVIRCARREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISVIRCARREFNO.Properties.Appearance.Options.UseForeColor = True
        Me.CSNFISVIRCARREFNO.Properties.DisplayFormat.FormatString = "N0"
        Me.CSNFISVIRCARREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISVIRCARREFNO.Properties.EditFormat.FormatString = "N0"
        Me.CSNFISVIRCARREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISVIRCARREFNO.Properties.Mask.EditMask = "N0"
        Me.CSNFISVIRCARREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CSNFISVIRCARREFNO.Properties.NullText = "0"
        Me.CSNFISVIRCARREFNO.Properties.ReadOnly = True
        Me.CSNFISVIRCARREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CSNFISVIRCARREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISVIRCARREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISVIRCARREFNO.TabIndex = 5
        '
        'CSNFISTRNTAR
        '
        Me.CSNFISTRNTAR.Location = New System.Drawing.Point(496, 77)
        Me.CSNFISTRNTAR.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISTRNTAR.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISTRNTAR.Name = "CSNFISTRNTAR"
        Me.CSNFISTRNTAR.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CSNFISTRNTAR.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISTRNTAR.Properties.ReadOnly = True
        Me.CSNFISTRNTAR.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISTRNTAR.StyleController = Me.LayoutControl6
        Me.CSNFISTRNTAR.TabIndex = 8
        '
        'CSNFISBANREFNO
        '
        Me.CSNFISBANREFNO.Location = New System.Drawing.Point(653, 29)
        Me.CSNFISBANREFNO.MaximumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISBANREFNO.MinimumSize = New System.Drawing.Size(90, 0)
        Me.CSNFISBANREFNO.Name = "CSNFISBANREFNO"
        Me.CSNFISBANREFNO.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CSNFISBANREFNO.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CSNFISBANREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.CSNFISBANREFNO.Properties.Appearance.Options.UseForeColor = True
        Me.CSNFISBANREFNO.Properties.DisplayFormat.FormatString = "N0"
        Me.CSNFISBANREFNO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISBANREFNO.Properties.EditFormat.FormatString = "N0"
        Me.CSNFISBANREFNO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CSNFISBANREFNO.Properties.Mask.EditMask = "N0"
        Me.CSNFISBANREFNO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CSNFISBANREFNO.Properties.NullText = "0"
        Me.CSNFISBANREFNO.Properties.ReadOnly = True
        Me.CSNFISBANREFNO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CSNFISBANREFNO.Size = New System.Drawing.Size(90, 20)
        Me.CSNFISBANREFNO.StyleController = Me.LayoutControl6
        Me.CSNFISBANREFNO.TabIndex = 6
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.Control = Me.CSNFISGCFLAG
        Me.LayoutControlItem62.Location = New System.Drawing.Point(386, 96)
        Me.LayoutControlItem62.Name = "LayoutControlItem62"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(162, 42)
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem62.TextVisible = False
        '
        'LayoutControlItem64
        '
        Me.LayoutControlItem64.Control = Me.CSNFISCSFLAG
        Me.LayoutControlItem64.Location = New System.Drawing.Point(710, 96)
        Me.LayoutControlItem64.Name = "LayoutControlItem64"
        Me.LayoutControlItem64.Size = New System.Drawing.Size(108, 42)
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.TextVisible = False
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.Control = Me.CSNFISTIPI
        Me.LayoutControlItem63.Location = New System.Drawing.Point(386, 96)
        Me.LayoutControlItem63.Name = "LayoutControlItem63"
        Me.LayoutControlItem63.Size = New System.Drawing.Size(324, 42)
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextVisible = False
        '
        'LayoutControlItem65
        '
        Me.LayoutControlItem65.Control = Me.CSNFISMFTIP
        Me.LayoutControlItem65.Location = New System.Drawing.Point(386, 96)
        Me.LayoutControlItem65.Name = "LayoutControlItem65"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(496, 42)
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem65.TextVisible = False
        '
        'LayoutControlGroup20
        '
        Me.LayoutControlGroup20.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup20.GroupBordersVisible = False
        Me.LayoutControlGroup20.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup21, Me.LayoutControlItem52, Me.SimpleLabelItem4, Me.LayoutControlItem53, Me.SimpleLabelItem5, Me.LayoutControlItem55, Me.SimpleLabelItem6, Me.LayoutControlItem56, Me.SimpleLabelItem7, Me.LayoutControlItem57, Me.SimpleLabelItem8, Me.LayoutControlItem58, Me.SimpleLabelItem9, Me.LayoutControlItem54, Me.SimpleLabelItem10, Me.SimpleLabelItem11, Me.LayoutControlItem51, Me.LayoutControlItem70, Me.LayoutControlItem73, Me.LayoutControlItem77, Me.LayoutControlItem76, Me.LayoutControlItem75, Me.LayoutControlItem74, Me.LayoutControlItem72, Me.LayoutControlItem71, Me.LayoutControlItem61, Me.LayoutControlItem80, Me.LayoutControlItem59, Me.LayoutControlItem78, Me.LayoutControlItem60, Me.LayoutControlItem79, Me.EmptySpaceItem15, Me.EmptySpaceItem12, Me.SimpleLabelItem12, Me.EmptySpaceItem19})
        Me.LayoutControlGroup20.Name = "LayoutControlGroup20"
        Me.LayoutControlGroup20.Size = New System.Drawing.Size(1266, 152)
        Me.LayoutControlGroup20.TextVisible = False
        '
        'LayoutControlGroup21
        '
        Me.LayoutControlGroup21.GroupBordersVisible = False
        Me.LayoutControlGroup21.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup21.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.LayoutControlItem50, Me.LayoutControlItem66, Me.LayoutControlItem67, Me.LayoutControlItem68, Me.LayoutControlItem69, Me.SimpleLabelItem13, Me.SimpleLabelItem14, Me.SimpleLabelItem15, Me.SimpleLabelItem16})
        Me.LayoutControlGroup21.Location = New System.Drawing.Point(0, 17)
        Me.LayoutControlGroup21.Name = "LayoutControlGroup21"
        Me.LayoutControlGroup21.Size = New System.Drawing.Size(265, 96)
        Me.LayoutControlGroup21.Text = "Virman Bilgileri"
        Me.LayoutControlGroup21.TextVisible = False
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.CSNFISVIRMANTIP
        Me.LayoutControlItem47.Location = New System.Drawing.Point(57, 0)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem47.Text = "Kart Tipi"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.TextVisible = False
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.CSNFISVIRMANKOD
        Me.LayoutControlItem48.Location = New System.Drawing.Point(57, 24)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem48.Text = "Kart Kodu"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextVisible = False
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.CSNFISVIRMANADI
        Me.LayoutControlItem49.Location = New System.Drawing.Point(57, 48)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem49.Text = "Kart Adı"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextVisible = False
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.CSNFISPOZISYON
        Me.LayoutControlItem50.Location = New System.Drawing.Point(57, 72)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem50.Text = "Pozisyonu"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem50.TextVisible = False
        '
        'LayoutControlItem66
        '
        Me.LayoutControlItem66.Control = Me.CSNFISVIRMANTIP2
        Me.LayoutControlItem66.Location = New System.Drawing.Point(161, 0)
        Me.LayoutControlItem66.Name = "LayoutControlItem66"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem66.Text = "Virman Kart Tipi"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem66.TextVisible = False
        '
        'LayoutControlItem67
        '
        Me.LayoutControlItem67.Control = Me.CSNFISVIRMANKOD2
        Me.LayoutControlItem67.Location = New System.Drawing.Point(161, 24)
        Me.LayoutControlItem67.Name = "LayoutControlItem67"
        Me.LayoutControlItem67.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem67.Text = "Virman Kart Kodu"
        Me.LayoutControlItem67.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem67.TextVisible = False
        '
        'LayoutControlItem68
        '
        Me.LayoutControlItem68.Control = Me.CSNFISVIRMANADI2
        Me.LayoutControlItem68.Location = New System.Drawing.Point(161, 48)
        Me.LayoutControlItem68.Name = "LayoutControlItem68"
        Me.LayoutControlItem68.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem68.Text = "Virman Kart Adı"
        Me.LayoutControlItem68.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem68.TextVisible = False
        '
        'LayoutControlItem69
        '
        Me.LayoutControlItem69.Control = Me.CSNFISPOZISYON2
        Me.LayoutControlItem69.Location = New System.Drawing.Point(161, 72)
        Me.LayoutControlItem69.Name = "LayoutControlItem69"
        Me.LayoutControlItem69.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem69.Text = "Virman Pozisyonu"
        Me.LayoutControlItem69.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem69.TextVisible = False
        '
        'SimpleLabelItem13
        '
        Me.SimpleLabelItem13.AllowHotTrack = False
        Me.SimpleLabelItem13.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem13.Name = "SimpleLabelItem13"
        Me.SimpleLabelItem13.Size = New System.Drawing.Size(57, 24)
        Me.SimpleLabelItem13.Text = "Kart Tipi"
        Me.SimpleLabelItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem13.TextSize = New System.Drawing.Size(50, 20)
        '
        'SimpleLabelItem14
        '
        Me.SimpleLabelItem14.AllowHotTrack = False
        Me.SimpleLabelItem14.Location = New System.Drawing.Point(0, 24)
        Me.SimpleLabelItem14.Name = "SimpleLabelItem14"
        Me.SimpleLabelItem14.Size = New System.Drawing.Size(57, 24)
        Me.SimpleLabelItem14.Text = "Kart Kodu"
        Me.SimpleLabelItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem14.TextSize = New System.Drawing.Size(50, 20)
        '
        'SimpleLabelItem15
        '
        Me.SimpleLabelItem15.AllowHotTrack = False
        Me.SimpleLabelItem15.Location = New System.Drawing.Point(0, 48)
        Me.SimpleLabelItem15.Name = "SimpleLabelItem15"
        Me.SimpleLabelItem15.Size = New System.Drawing.Size(57, 24)
        Me.SimpleLabelItem15.Text = "Kart Adı"
        Me.SimpleLabelItem15.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem15.TextSize = New System.Drawing.Size(50, 20)
        '
        'SimpleLabelItem16
        '
        Me.SimpleLabelItem16.AllowHotTrack = False
        Me.SimpleLabelItem16.Location = New System.Drawing.Point(0, 72)
        Me.SimpleLabelItem16.Name = "SimpleLabelItem16"
        Me.SimpleLabelItem16.Size = New System.Drawing.Size(57, 24)
        Me.SimpleLabelItem16.Text = "Pozisyonu"
        Me.SimpleLabelItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem16.TextSize = New System.Drawing.Size(50, 20)
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.CSNFISREFNO
        Me.LayoutControlItem52.Location = New System.Drawing.Point(265, 17)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem52.Text = "Fiş Ref. No"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem52.TextVisible = False
        '
        'SimpleLabelItem4
        '
        Me.SimpleLabelItem4.AllowHotTrack = False
        Me.SimpleLabelItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem4.BestFitWeight = 70
        Me.SimpleLabelItem4.Location = New System.Drawing.Point(265, 0)
        Me.SimpleLabelItem4.Name = "SimpleLabelItem4"
        Me.SimpleLabelItem4.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem4.Text = "Fiş Ref. No"
        Me.SimpleLabelItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem4.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.CSNFISMUHREFNO
        Me.LayoutControlItem53.Location = New System.Drawing.Point(359, 17)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem53.Text = "Muh. Fiş Ref. No"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextVisible = False
        '
        'SimpleLabelItem5
        '
        Me.SimpleLabelItem5.AllowHotTrack = False
        Me.SimpleLabelItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem5.BestFitWeight = 70
        Me.SimpleLabelItem5.Location = New System.Drawing.Point(359, 0)
        Me.SimpleLabelItem5.Name = "SimpleLabelItem5"
        Me.SimpleLabelItem5.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem5.Text = "Muh.Ref. No"
        Me.SimpleLabelItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem5.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.Control = Me.CSNFISCARREFNO
        Me.LayoutControlItem55.Location = New System.Drawing.Point(453, 17)
        Me.LayoutControlItem55.Name = "LayoutControlItem55"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem55.Text = "Cari Fiş Ref. No"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem55.TextVisible = False
        '
        'SimpleLabelItem6
        '
        Me.SimpleLabelItem6.AllowHotTrack = False
        Me.SimpleLabelItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem6.Location = New System.Drawing.Point(453, 0)
        Me.SimpleLabelItem6.Name = "SimpleLabelItem6"
        Me.SimpleLabelItem6.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem6.Text = "Cari Ref.No"
        Me.SimpleLabelItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem6.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.CSNFISVIRCARREFNO
        Me.LayoutControlItem56.Location = New System.Drawing.Point(547, 17)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem56.Text = "Cari Virman Ref. No"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem56.TextVisible = False
        '
        'SimpleLabelItem7
        '
        Me.SimpleLabelItem7.AllowHotTrack = False
        Me.SimpleLabelItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem7.BestFitWeight = 70
        Me.SimpleLabelItem7.Location = New System.Drawing.Point(547, 0)
        Me.SimpleLabelItem7.Name = "SimpleLabelItem7"
        Me.SimpleLabelItem7.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem7.Text = "Car.Vir.Ref.No"
        Me.SimpleLabelItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem7.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.CSNFISBANREFNO
        Me.LayoutControlItem57.Location = New System.Drawing.Point(641, 17)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem57.Text = "Banka Fiş Ref. No"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextVisible = False
        '
        'SimpleLabelItem8
        '
        Me.SimpleLabelItem8.AllowHotTrack = False
        Me.SimpleLabelItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem8.BestFitWeight = 70
        Me.SimpleLabelItem8.Location = New System.Drawing.Point(641, 0)
        Me.SimpleLabelItem8.Name = "SimpleLabelItem8"
        Me.SimpleLabelItem8.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem8.Text = "Banka Ref.No"
        Me.SimpleLabelItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem8.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem58
        '
        Me.LayoutControlItem58.Control = Me.CSNFISVIRBANREFNO
        Me.LayoutControlItem58.Location = New System.Drawing.Point(735, 17)
        Me.LayoutControlItem58.Name = "LayoutControlItem58"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem58.Text = "Banka Virman Ref. No"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem58.TextVisible = False
        '
        'SimpleLabelItem9
        '
        Me.SimpleLabelItem9.AllowHotTrack = False
        Me.SimpleLabelItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem9.BestFitWeight = 70
        Me.SimpleLabelItem9.Location = New System.Drawing.Point(735, 0)
        Me.SimpleLabelItem9.Name = "SimpleLabelItem9"
        Me.SimpleLabelItem9.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem9.Text = "Ban.Vir.Ref.No"
        Me.SimpleLabelItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem9.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.Control = Me.CSNFISKASREFNO
        Me.LayoutControlItem54.Location = New System.Drawing.Point(829, 17)
        Me.LayoutControlItem54.Name = "LayoutControlItem54"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem54.Text = "Kasa Fiş Ref. No"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem54.TextVisible = False
        '
        'SimpleLabelItem10
        '
        Me.SimpleLabelItem10.AllowHotTrack = False
        Me.SimpleLabelItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem10.BestFitWeight = 70
        Me.SimpleLabelItem10.Location = New System.Drawing.Point(829, 0)
        Me.SimpleLabelItem10.Name = "SimpleLabelItem10"
        Me.SimpleLabelItem10.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem10.Text = "Kasa Ref.No"
        Me.SimpleLabelItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem10.TextSize = New System.Drawing.Size(70, 13)
        '
        'SimpleLabelItem11
        '
        Me.SimpleLabelItem11.AllowHotTrack = False
        Me.SimpleLabelItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem11.Location = New System.Drawing.Point(923, 0)
        Me.SimpleLabelItem11.Name = "SimpleLabelItem11"
        Me.SimpleLabelItem11.Size = New System.Drawing.Size(94, 17)
        Me.SimpleLabelItem11.Text = "Kay.Prog."
        Me.SimpleLabelItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem11.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.CSNFISKAYNAK
        Me.LayoutControlItem51.Location = New System.Drawing.Point(923, 17)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem51.Text = "Kaynak Program"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextVisible = False
        '
        'LayoutControlItem70
        '
        Me.LayoutControlItem70.Control = Me.CSNFISKAYNAK2
        Me.LayoutControlItem70.Location = New System.Drawing.Point(923, 41)
        Me.LayoutControlItem70.Name = "LayoutControlItem70"
        Me.LayoutControlItem70.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem70.Text = "Kaynak Program"
        Me.LayoutControlItem70.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem70.TextVisible = False
        '
        'LayoutControlItem73
        '
        Me.LayoutControlItem73.Control = Me.CSNFISKASREFNO2
        Me.LayoutControlItem73.Location = New System.Drawing.Point(829, 41)
        Me.LayoutControlItem73.Name = "LayoutControlItem73"
        Me.LayoutControlItem73.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem73.Text = "Kasa Fiş Ref. No"
        Me.LayoutControlItem73.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem73.TextVisible = False
        '
        'LayoutControlItem77
        '
        Me.LayoutControlItem77.Control = Me.CSNFISVIRBANREFNO2
        Me.LayoutControlItem77.Location = New System.Drawing.Point(735, 41)
        Me.LayoutControlItem77.Name = "LayoutControlItem77"
        Me.LayoutControlItem77.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem77.Text = "Banka Virman Ref. No"
        Me.LayoutControlItem77.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem77.TextVisible = False
        '
        'LayoutControlItem76
        '
        Me.LayoutControlItem76.Control = Me.CSNFISBANREFNO2
        Me.LayoutControlItem76.Location = New System.Drawing.Point(641, 41)
        Me.LayoutControlItem76.Name = "LayoutControlItem76"
        Me.LayoutControlItem76.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem76.Text = "Banka Fiş Ref. No"
        Me.LayoutControlItem76.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem76.TextVisible = False
        '
        'LayoutControlItem75
        '
        Me.LayoutControlItem75.Control = Me.CSNFISVIRCARREFNO2
        Me.LayoutControlItem75.Location = New System.Drawing.Point(547, 41)
        Me.LayoutControlItem75.Name = "LayoutControlItem75"
        Me.LayoutControlItem75.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem75.Text = "Cari Virman Ref. No"
        Me.LayoutControlItem75.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem75.TextVisible = False
        '
        'LayoutControlItem74
        '
        Me.LayoutControlItem74.Control = Me.CSNFISCARREFNO2
        Me.LayoutControlItem74.Location = New System.Drawing.Point(453, 41)
        Me.LayoutControlItem74.Name = "LayoutControlItem74"
        Me.LayoutControlItem74.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem74.Text = "Cari Fiş Ref. No"
        Me.LayoutControlItem74.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem74.TextVisible = False
        '
        'LayoutControlItem72
        '
        Me.LayoutControlItem72.Control = Me.CSNFISMUHREFNO2
        Me.LayoutControlItem72.Location = New System.Drawing.Point(359, 41)
        Me.LayoutControlItem72.Name = "LayoutControlItem72"
        Me.LayoutControlItem72.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem72.Text = "Muh. Fiş Ref. No"
        Me.LayoutControlItem72.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem72.TextVisible = False
        '
        'LayoutControlItem71
        '
        Me.LayoutControlItem71.Control = Me.CSNFISREFNO2
        Me.LayoutControlItem71.Location = New System.Drawing.Point(265, 41)
        Me.LayoutControlItem71.Name = "LayoutControlItem71"
        Me.LayoutControlItem71.Size = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem71.Text = "Fiş Ref. No"
        Me.LayoutControlItem71.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem71.TextVisible = False
        '
        'LayoutControlItem61
        '
        Me.LayoutControlItem61.Control = Me.CSNFISTRNTIPI
        Me.LayoutControlItem61.Location = New System.Drawing.Point(265, 65)
        Me.LayoutControlItem61.Name = "LayoutControlItem61"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem61.TextVisible = False
        '
        'LayoutControlItem80
        '
        Me.LayoutControlItem80.Control = Me.CSNFISTRNTIPI2
        Me.LayoutControlItem80.Location = New System.Drawing.Point(265, 89)
        Me.LayoutControlItem80.Name = "LayoutControlItem80"
        Me.LayoutControlItem80.Size = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem80.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem80.TextVisible = False
        '
        'LayoutControlItem59
        '
        Me.LayoutControlItem59.Control = Me.CSNFISTRNTAR
        Me.LayoutControlItem59.Location = New System.Drawing.Point(399, 65)
        Me.LayoutControlItem59.Name = "LayoutControlItem59"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(179, 24)
        Me.LayoutControlItem59.Text = "Transfer Tarihi"
        Me.LayoutControlItem59.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem59.TextToControlDistance = 5
        '
        'LayoutControlItem78
        '
        Me.LayoutControlItem78.Control = Me.CSNFISTRNTAR2
        Me.LayoutControlItem78.Location = New System.Drawing.Point(399, 89)
        Me.LayoutControlItem78.Name = "LayoutControlItem78"
        Me.LayoutControlItem78.Size = New System.Drawing.Size(179, 24)
        Me.LayoutControlItem78.Text = "Transfer Tarihi"
        Me.LayoutControlItem78.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem78.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem78.TextToControlDistance = 5
        '
        'LayoutControlItem60
        '
        Me.LayoutControlItem60.Control = Me.CSNFISTRNREFNO
        Me.LayoutControlItem60.Location = New System.Drawing.Point(578, 65)
        Me.LayoutControlItem60.Name = "LayoutControlItem60"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(179, 24)
        Me.LayoutControlItem60.Text = "Transfer Ref. No"
        Me.LayoutControlItem60.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem60.TextToControlDistance = 5
        '
        'LayoutControlItem79
        '
        Me.LayoutControlItem79.Control = Me.CSNFISTRNREFNO2
        Me.LayoutControlItem79.Location = New System.Drawing.Point(578, 89)
        Me.LayoutControlItem79.Name = "LayoutControlItem79"
        Me.LayoutControlItem79.Size = New System.Drawing.Size(179, 24)
        Me.LayoutControlItem79.Text = "Transfer Ref. No"
        Me.LayoutControlItem79.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem79.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem79.TextToControlDistance = 5
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(1017, 0)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(229, 113)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 113)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(1246, 19)
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem12
        '
        Me.SimpleLabelItem12.AllowHotTrack = False
        Me.SimpleLabelItem12.AppearanceItemCaption.BackColor = System.Drawing.Color.LightBlue
        Me.SimpleLabelItem12.AppearanceItemCaption.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SimpleLabelItem12.AppearanceItemCaption.Options.UseBackColor = True
        Me.SimpleLabelItem12.AppearanceItemCaption.Options.UseBorderColor = True
        Me.SimpleLabelItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem12.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem12.Name = "SimpleLabelItem12"
        Me.SimpleLabelItem12.Size = New System.Drawing.Size(265, 17)
        Me.SimpleLabelItem12.Text = "Virman Bilgileri 1.Şirket / 2.Şirket"
        Me.SimpleLabelItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem12.TextSize = New System.Drawing.Size(154, 13)
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.AllowHotTrack = False
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(757, 65)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem19"
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(260, 48)
        Me.EmptySpaceItem19.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(1268, 154)
        Me.XtraTabPage10.Text = "Döküman"
        '
        'gridControl1
        '
        Me.gridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridControl1.Location = New System.Drawing.Point(36, 0)
        Me.gridControl1.MainView = Me.gridView1
        Me.gridControl1.MenuManager = Me.BarManager1
        Me.gridControl1.Name = "gridControl1"
    End Sub

End Class
