Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkulacijeForm))
        Me.layRokTrajanja.Name = "layRokTrajanja"
        Me.layRokTrajanja.Size = New System.Drawing.Size(319, 26)
        Me.layRokTrajanja.TextSize = New System.Drawing.Size(99, 14)
        Me.EmptySpaceRok.AllowHotTrack = False
        Me.EmptySpaceRok.Location = New System.Drawing.Point(355, 0)
        Me.EmptySpaceRok.Name = "EmptySpaceRok"
        Me.EmptySpaceRok.Size = New System.Drawing.Size(274, 26)
        Me.EmptySpaceRok.TextSize = New System.Drawing.Size(0, 0)
        Me.GrupaPopustRacun.AllowCustomizeChildren = False
        Me.GrupaPopustRacun.GroupBordersVisible = False
        Me.GrupaPopustRacun.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.laybtnPopusti, Me.layPopustRacunica, Me.EmptySpaceRacunica})
        Me.GrupaPopustRacun.Location = New System.Drawing.Point(0, 171)
        Me.GrupaPopustRacun.Name = "GrupaPopustRacun"
        Me.GrupaPopustRacun.Size = New System.Drawing.Size(629, 26)
        Me.GrupaPopustRacun.TextVisible = False
        '
        'laybtnPopusti
        '
        Me.laybtnPopusti.Control = Me.btnPopustiA
        Me.laybtnPopusti.Location = New System.Drawing.Point(319, 0)
        Me.laybtnPopusti.MaxSize = New System.Drawing.Size(36, 26)
        Me.laybtnPopusti.MinSize = New System.Drawing.Size(30, 26)
        Me.laybtnPopusti.Name = "laybtnPopusti"
        Me.laybtnPopusti.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 2, 2)
        Me.laybtnPopusti.Size = New System.Drawing.Size(36, 26)
        Me.laybtnPopusti.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.laybtnPopusti.TextSize = New System.Drawing.Size(0, 0)
        Me.laybtnPopusti.TextVisible = False
        '
        'layPopustRacunica
        '
        Me.layPopustRacunica.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layPopustRacunica.AppearanceItemCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layPopustRacunica.AppearanceItemCaption.Options.UseFont = True
        Me.layPopustRacunica.AppearanceItemCaption.Options.UseForeColor = True
        Me.layPopustRacunica.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layPopustRacunica.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layPopustRacunica.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layPopustRacunica.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layPopustRacunica.Control = Me.txtPopustRacunicaA
        Me.layPopustRacunica.Location = New System.Drawing.Point(0, 0)
        Me.layPopustRacunica.Name = "layPopustRacunica"
        Me.layPopustRacunica.Size = New System.Drawing.Size(319, 26)
        Me.layPopustRacunica.TextSize = New System.Drawing.Size(99, 14)
        '
        'EmptySpaceRacunica
        '
        Me.EmptySpaceRacunica.AllowHotTrack = False
        Me.EmptySpaceRacunica.Location = New System.Drawing.Point(355, 0)
        Me.EmptySpaceRacunica.Name = "EmptySpaceRacunica"
        Me.EmptySpaceRacunica.Size = New System.Drawing.Size(274, 26)
        Me.EmptySpaceRacunica.TextSize = New System.Drawing.Size(0, 0)
        Me.GrupaPorez.AllowCustomizeChildren = False
        Me.GrupaPorez.GroupBordersVisible = False
        Me.GrupaPorez.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layPorez, Me.layPorezPos, Me.layTarifa})
        Me.GrupaPorez.Location = New System.Drawing.Point(0, 365)
        Me.GrupaPorez.Name = "GrupaPorez"
        Me.GrupaPorez.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.GrupaPorez.Size = New System.Drawing.Size(320, 24)
        Me.GrupaPorez.TextVisible = False
        '
        'layPorez
        '
        Me.layPorez.Control = Me.txtPorezA
        Me.layPorez.Location = New System.Drawing.Point(236, 0)
        Me.layPorez.Name = "layPorez"
        Me.layPorez.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.layPorez.Size = New System.Drawing.Size(84, 24)
        Me.layPorez.TextSize = New System.Drawing.Size(0, 0)
        Me.layPorez.TextVisible = False
        '
        'layPorezPos
        '
        Me.layPorezPos.Control = Me.txtPorezPosA
        Me.layPorezPos.Location = New System.Drawing.Point(172, 0)
        Me.layPorezPos.Name = "layPorezPos"
        Me.layPorezPos.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.layPorezPos.Size = New System.Drawing.Size(64, 24)
        Me.layPorezPos.TextSize = New System.Drawing.Size(0, 0)
        Me.layPorezPos.TextVisible = False
        '
        'layTarifa
        '
        Me.layTarifa.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layTarifa.AppearanceItemCaption.Options.UseFont = True
        Me.layTarifa.Control = Me.txtTarifaA
        Me.layTarifa.Location = New System.Drawing.Point(0, 0)
        Me.layTarifa.Name = "layTarifa"
        Me.layTarifa.Size = New System.Drawing.Size(172, 24)
        Me.layTarifa.TextSize = New System.Drawing.Size(99, 14)
        Me.GrupaZavisni.AllowCustomizeChildren = False
        Me.GrupaZavisni.GroupBordersVisible = False
        Me.GrupaZavisni.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layZavisni, Me.layZavisniPos})
        Me.GrupaZavisni.Location = New System.Drawing.Point(0, 269)
        Me.GrupaZavisni.Name = "GrupaZavisni"
        Me.GrupaZavisni.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.GrupaZavisni.Size = New System.Drawing.Size(320, 24)
        Me.GrupaZavisni.TextVisible = False
        '
        'layZavisni
        '
        Me.layZavisni.Control = Me.ceZavisniA
        Me.layZavisni.Location = New System.Drawing.Point(210, 0)
        Me.layZavisni.Name = "layZavisni"
        Me.layZavisni.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.layZavisni.Size = New System.Drawing.Size(110, 24)
        Me.layZavisni.TextSize = New System.Drawing.Size(0, 0)
        Me.layZavisni.TextVisible = False
        '
        'layZavisniPos
        '
        Me.layZavisniPos.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layZavisniPos.AppearanceItemCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layZavisniPos.AppearanceItemCaption.Options.UseFont = True
        Me.layZavisniPos.AppearanceItemCaption.Options.UseForeColor = True
        Me.layZavisniPos.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layZavisniPos.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layZavisniPos.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layZavisniPos.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layZavisniPos.Control = Me.ceZavisniPosA
        Me.layZavisniPos.Location = New System.Drawing.Point(0, 0)
        Me.layZavisniPos.Name = "layZavisniPos"
        Me.layZavisniPos.Size = New System.Drawing.Size(210, 24)
        Me.layZavisniPos.TextSize = New System.Drawing.Size(99, 14)
        Me.GrupaMarza.AllowCustomizeChildren = False
        Me.GrupaMarza.GroupBordersVisible = False
        Me.GrupaMarza.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layMarza, Me.layMarzaPos})
        Me.GrupaMarza.Location = New System.Drawing.Point(0, 317)
        Me.GrupaMarza.Name = "GrupaMarza"
        Me.GrupaMarza.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.GrupaMarza.Size = New System.Drawing.Size(320, 24)
        Me.GrupaMarza.TextVisible = False
        '
        'layMarza
        '
        Me.layMarza.Control = Me.ceMarzaA
        Me.layMarza.Location = New System.Drawing.Point(210, 0)
        Me.layMarza.Name = "layMarza"
        Me.layMarza.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.layMarza.Size = New System.Drawing.Size(110, 24)
        Me.layMarza.TextSize = New System.Drawing.Size(0, 0)
        Me.layMarza.TextVisible = False
        '
        'layMarzaPos
        '
        Me.layMarzaPos.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layMarzaPos.AppearanceItemCaption.Options.UseFont = True
        Me.layMarzaPos.Control = Me.ceMarzaPosA
        Me.layMarzaPos.Location = New System.Drawing.Point(0, 0)
        Me.layMarzaPos.Name = "layMarzaPos"
        Me.layMarzaPos.Size = New System.Drawing.Size(210, 24)
        Me.layMarzaPos.TextSize = New System.Drawing.Size(99, 14)
        Me.layKursValutaLbn.Control = Me.lbnKursValutaA
        Me.layKursValutaLbn.Location = New System.Drawing.Point(320, 221)
        Me.layKursValutaLbn.Name = "layKursValutaLbn"
        Me.layKursValutaLbn.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.layKursValutaLbn.Size = New System.Drawing.Size(80, 24)
        Me.layKursValutaLbn.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layKursValutaLbn.TextSize = New System.Drawing.Size(0, 0)
        Me.layKursValutaLbn.TextVisible = False
        '
        'LayoutControlUneseniBarkod
        '
        Me.LayoutControlUneseniBarkod.AppearanceItemCaption.BackColor = System.Drawing.Color.Gray
        Me.LayoutControlUneseniBarkod.AppearanceItemCaption.Options.UseBackColor = True
        Me.LayoutControlUneseniBarkod.Control = Me.lblUneseniBarkod
        Me.LayoutControlUneseniBarkod.Location = New System.Drawing.Point(319, 0)
        Me.LayoutControlUneseniBarkod.MaxSize = New System.Drawing.Size(0, 19)
        Me.LayoutControlUneseniBarkod.MinSize = New System.Drawing.Size(13, 19)
        Me.LayoutControlUneseniBarkod.Name = "LayoutControlUneseniBarkod"
        Me.LayoutControlUneseniBarkod.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.LayoutControlUneseniBarkod.Size = New System.Drawing.Size(132, 24)
        Me.LayoutControlUneseniBarkod.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlUneseniBarkod.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.LayoutControlUneseniBarkod.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlUneseniBarkod.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlUneseniBarkod.TextToControlDistance = 0
        Me.LayoutControlUneseniBarkod.TextVisible = False
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.Location = New System.Drawing.Point(629, 0)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(10, 467)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.memoInfoArtikla
        Me.LayoutControlItem1.Location = New System.Drawing.Point(639, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(485, 443)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.comboInfoArtikla
        Me.LayoutControlItem2.Location = New System.Drawing.Point(639, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(485, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 437)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(629, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'ceMinMarzaLBB
        '
        Me.ceMinMarzaLBB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceMinMarzaLBB.Enabled = False
        Me.ceMinMarzaLBB.EnterMoveNextControl = True
        Me.ceMinMarzaLBB.Location = New System.Drawing.Point(611, 623)
        Me.ceMinMarzaLBB.Name = "ceMinMarzaLBB"
        Me.ceMinMarzaLBB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMinMarzaLBB.Properties.Appearance.Options.UseFont = True
        Me.ceMinMarzaLBB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinMarzaLBB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinMarzaLBB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.ceMinMarzaLBB.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinMarzaLBB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinMarzaLBB.Properties.EditFormat.FormatString = "n2"
        Me.ceMinMarzaLBB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinMarzaLBB.Properties.Mask.EditMask = "n2"
        Me.ceMinMarzaLBB.Properties.Precision = 2
        Me.ceMinMarzaLBB.Size = New System.Drawing.Size(78, 20)
        Me.ceMinMarzaLBB.TabIndex = 104
        Me.ceMinMarzaLBB.TabStop = False
        Me.ceMinMarzaLBB.Visible = False
        '
        'ceMarzaPosLBB
        '
        Me.ceMarzaPosLBB.EnterMoveNextControl = True
        Me.ceMarzaPosLBB.Location = New System.Drawing.Point(709, 618)
        Me.ceMarzaPosLBB.Name = "ceMarzaPosLBB"
        Me.ceMarzaPosLBB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMarzaPosLBB.Properties.Appearance.Options.UseFont = True
        Me.ceMarzaPosLBB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPosLBB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPosLBB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.ceMarzaPosLBB.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPosLBB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosLBB.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPosLBB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosLBB.Properties.Mask.EditMask = "n2"
        Me.ceMarzaPosLBB.Properties.Precision = 2
        Me.ceMarzaPosLBB.Size = New System.Drawing.Size(78, 20)
        Me.ceMarzaPosLBB.TabIndex = 103
        Me.ceMarzaPosLBB.Visible = False
        '
        'ceTrenutnoStanjeLBB
        '
        Me.ceTrenutnoStanjeLBB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceTrenutnoStanjeLBB.Enabled = False
        Me.ceTrenutnoStanjeLBB.EnterMoveNextControl = True
        Me.ceTrenutnoStanjeLBB.Location = New System.Drawing.Point(527, 623)
        Me.ceTrenutnoStanjeLBB.Name = "ceTrenutnoStanjeLBB"
        Me.ceTrenutnoStanjeLBB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceTrenutnoStanjeLBB.Properties.Appearance.Options.UseFont = True
        Me.ceTrenutnoStanjeLBB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceTrenutnoStanjeLBB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceTrenutnoStanjeLBB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.ceTrenutnoStanjeLBB.Properties.DisplayFormat.FormatString = "n2"
        Me.ceTrenutnoStanjeLBB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTrenutnoStanjeLBB.Properties.EditFormat.FormatString = "n2"
        Me.ceTrenutnoStanjeLBB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTrenutnoStanjeLBB.Properties.Mask.EditMask = "n2"
        Me.ceTrenutnoStanjeLBB.Properties.Precision = 2
        Me.ceTrenutnoStanjeLBB.Size = New System.Drawing.Size(78, 20)
        Me.ceTrenutnoStanjeLBB.TabIndex = 102
        Me.ceTrenutnoStanjeLBB.TabStop = False
        Me.ceTrenutnoStanjeLBB.Visible = False
        '
        'lbnLokacija
        '
        Me.lbnLokacija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnLokacija.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnLokacija.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnLokacija.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnLokacija.Appearance.Options.UseBackColor = True
        Me.lbnLokacija.Appearance.Options.UseFont = True
        Me.lbnLokacija.Appearance.Options.UseForeColor = True
        Me.lbnLokacija.Appearance.Options.UseTextOptions = True
        Me.lbnLokacija.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnLokacija.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnLokacija.Location = New System.Drawing.Point(1028, 104)
        Me.lbnLokacija.Name = "lbnLokacija"
        Me.lbnLokacija.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnLokacija.Size = New System.Drawing.Size(108, 22)
        Me.lbnLokacija.TabIndex = 99
        Me.lbnLokacija.Text = "lbnLokacija"
        '
        'lbnGrupa
        '
        Me.lbnGrupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnGrupa.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnGrupa.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnGrupa.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnGrupa.Appearance.Options.UseBackColor = True
        Me.lbnGrupa.Appearance.Options.UseFont = True
        Me.lbnGrupa.Appearance.Options.UseForeColor = True
        Me.lbnGrupa.Appearance.Options.UseTextOptions = True
        Me.lbnGrupa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnGrupa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnGrupa.Location = New System.Drawing.Point(706, 104)
        Me.lbnGrupa.Name = "lbnGrupa"
        Me.lbnGrupa.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnGrupa.Size = New System.Drawing.Size(262, 22)
        Me.lbnGrupa.TabIndex = 98
        Me.lbnGrupa.Text = "lbnGrupa"
        '
        'lbnPakovanje
        '
        Me.lbnPakovanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPakovanje.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnPakovanje.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPakovanje.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnPakovanje.Appearance.Options.UseBackColor = True
        Me.lbnPakovanje.Appearance.Options.UseFont = True
        Me.lbnPakovanje.Appearance.Options.UseForeColor = True
        Me.lbnPakovanje.Appearance.Options.UseTextOptions = True
        Me.lbnPakovanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnPakovanje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnPakovanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnPakovanje.Location = New System.Drawing.Point(974, 104)
        Me.lbnPakovanje.Name = "lbnPakovanje"
        Me.lbnPakovanje.Size = New System.Drawing.Size(48, 22)
        Me.lbnPakovanje.TabIndex = 97
        Me.lbnPakovanje.Text = "lbnPakovanje"
        '
        'lbnKataloski
        '
        Me.lbnKataloski.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKataloski.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKataloski.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKataloski.Appearance.Options.UseBackColor = True
        Me.lbnKataloski.Appearance.Options.UseFont = True
        Me.lbnKataloski.Appearance.Options.UseForeColor = True
        Me.lbnKataloski.Appearance.Options.UseTextOptions = True
        Me.lbnKataloski.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnKataloski.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKataloski.Location = New System.Drawing.Point(6, 104)
        Me.lbnKataloski.Name = "lbnKataloski"
        Me.lbnKataloski.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lbnKataloski.Size = New System.Drawing.Size(143, 22)
        Me.lbnKataloski.TabIndex = 96
        Me.lbnKataloski.Text = "lbnKataloski"
        '
        'lblPrebaciUnos
        '
        Me.lblPrebaciUnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrebaciUnos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrebaciUnos.Appearance.Options.UseFont = True
        Me.lblPrebaciUnos.Location = New System.Drawing.Point(14, 620)
        Me.lblPrebaciUnos.Name = "lblPrebaciUnos"
        Me.lblPrebaciUnos.Size = New System.Drawing.Size(88, 14)
        Me.lblPrebaciUnos.TabIndex = 92
        Me.lblPrebaciUnos.Text = "lblPrebaciUnos"
        '
        'lbbMPC
        '
        Me.lbbMPC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbbMPC.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lbbMPC.Appearance.Options.UseBackColor = True
        Me.lbbMPC.Location = New System.Drawing.Point(882, 621)
        Me.lbbMPC.Name = "lbbMPC"
        Me.lbbMPC.Size = New System.Drawing.Size(35, 13)
        Me.lbbMPC.TabIndex = 79
        Me.lbbMPC.Text = "lbbMPC"
        Me.lbbMPC.Visible = False
        '
        'lbbVPC
        '
        Me.lbbVPC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbbVPC.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lbbVPC.Appearance.Options.UseBackColor = True
        Me.lbbVPC.Location = New System.Drawing.Point(843, 620)
        Me.lbbVPC.Name = "lbbVPC"
        Me.lbbVPC.Size = New System.Drawing.Size(33, 13)
        Me.lbbVPC.TabIndex = 78
        Me.lbbVPC.Text = "lbbVPC"
        Me.lbbVPC.Visible = False
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimi
        Me.btnSnimiSta.Location = New System.Drawing.Point(923, 604)
        Me.btnSnimiSta.MenuManager = Me.BarManager1
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 36
        Me.btnSnimiSta.Text = "snimista"
        '
        'lbnNaziv
        '
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.Appearance.Options.UseTextOptions = True
        Me.lbnNaziv.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnNaziv.Location = New System.Drawing.Point(156, 104)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnNaziv.Size = New System.Drawing.Size(545, 22)
        Me.lbnNaziv.TabIndex = 57
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'GCSta2
        '
        Me.GCSta2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GCSta2.Location = New System.Drawing.Point(2, 2)
        Me.GCSta2.MainView = Me.GVSta2
        Me.GCSta2.Name = "GCSta2"
        Me.GCSta2.Size = New System.Drawing.Size(1141, 100)
        Me.GCSta2.TabIndex = 56
        Me.GCSta2.TabStop = False
        Me.GCSta2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta2})
        '
        'GVSta2
        '
        Me.GVSta2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID2, Me.colRMS_SIFRA2, Me.colART_KATBR2, Me.colART_NAZIV2, Me.colART_JM2, Me.colART_GRUPA2, Me.colAGP_NAZIV2, Me.colRMS_STATUS2, Me.colRMS_ULAZ2, Me.colRMS_FC2, Me.colRMS_ZAVISNI_NIV2, Me.colRMS_NC2, Me.colRMS_MARZA2, Me.colRMS_VPC2, Me.colRMS_MPC2, Me.colRMS_POPUSTPOS2, Me.colRMS_POPUSTV2, Me.colRMS_TARIFA2, Me.colRMS_POREZ2, Me.colRMS_ULAZNV2, Me.colART_ZAMJENSKI2, Me.colRMS_GARANCIJA2, Me.colRMS_POS_UDIOZAVODA2, Me.colRMS_FV2, Me.colRMS_UNESENIBARKOD2, Me.colRMS_ROK2, Me.colRMS_POS_DOKTOR2, Me.colRMS_DODATNIOPIS2})
        Me.GVSta2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta2.GridControl = Me.GCSta2
        Me.GVSta2.Name = "GVSta2"
        Me.GVSta2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta2.OptionsBehavior.AutoPopulateColumns = False
        Me.GVSta2.OptionsBehavior.Editable = False
        Me.GVSta2.OptionsBehavior.ReadOnly = True
        Me.GVSta2.OptionsCustomization.AllowColumnMoving = False
        Me.GVSta2.OptionsCustomization.AllowColumnResizing = False
        Me.GVSta2.OptionsCustomization.AllowFilter = False
        Me.GVSta2.OptionsCustomization.AllowGroup = False
        Me.GVSta2.OptionsCustomization.AllowQuickHideColumns = False
        Me.GVSta2.OptionsCustomization.AllowSort = False
        Me.GVSta2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GVSta2.OptionsFilter.AllowFilterEditor = False
        Me.GVSta2.OptionsFilter.AllowMRUFilterList = False
        Me.GVSta2.OptionsMenu.EnableColumnMenu = False
        Me.GVSta2.OptionsMenu.EnableFooterMenu = False
        Me.GVSta2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GVSta2.OptionsNavigation.UseTabKey = False
        Me.GVSta2.OptionsView.ShowGroupPanel = False
        Me.GVSta2.OptionsView.ShowIndicator = False
        '
        'colRMS_ID2
        '
        Me.colRMS_ID2.Caption = "STAID"
        Me.colRMS_ID2.FieldName = "RMS_ID"
        Me.colRMS_ID2.Name = "colRMS_ID2"
        Me.colRMS_ID2.OptionsColumn.AllowEdit = False
        Me.colRMS_ID2.OptionsColumn.AllowFocus = False
        Me.colRMS_ID2.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_ID2.Visible = True
        Me.colRMS_ID2.VisibleIndex = 0
        Me.colRMS_ID2.Width = 48
        '
        'colRMS_SIFRA2
        '
        Me.colRMS_SIFRA2.Caption = "SIFRA"
        Me.colRMS_SIFRA2.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA2.Name = "colRMS_SIFRA2"
        Me.colRMS_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA2.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA2.Visible = True
        Me.colRMS_SIFRA2.VisibleIndex = 1
        Me.colRMS_SIFRA2.Width = 48
        '
        'colART_KATBR2
        '
        Me.colART_KATBR2.Caption = "KATBR"
        Me.colART_KATBR2.FieldName = "ART_KATBR"
        Me.colART_KATBR2.Name = "colART_KATBR2"
        Me.colART_KATBR2.OptionsColumn.AllowEdit = False
        Me.colART_KATBR2.OptionsColumn.AllowFocus = False
        Me.colART_KATBR2.Visible = True
        Me.colART_KATBR2.VisibleIndex = 2
        Me.colART_KATBR2.Width = 48
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.Caption = "NAZIV"
        Me.colART_NAZIV2.FieldName = "ART_NAZIV"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 3
        Me.colART_NAZIV2.Width = 48
        '
        'colART_JM2
        '
        Me.colART_JM2.Caption = "JM"
        Me.colART_JM2.FieldName = "ART_JM"
        Me.colART_JM2.Name = "colART_JM2"
        Me.colART_JM2.OptionsColumn.AllowEdit = False
        Me.colART_JM2.OptionsColumn.AllowFocus = False
        Me.colART_JM2.OptionsColumn.FixedWidth = True
        Me.colART_JM2.Visible = True
        Me.colART_JM2.VisibleIndex = 4
        Me.colART_JM2.Width = 50
        '
        'colART_GRUPA2
        '
        Me.colART_GRUPA2.Caption = "GRUPA"
        Me.colART_GRUPA2.FieldName = "ART_GRUPA"
        Me.colART_GRUPA2.Name = "colART_GRUPA2"
        Me.colART_GRUPA2.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA2.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA2.Visible = True
        Me.colART_GRUPA2.VisibleIndex = 5
        Me.colART_GRUPA2.Width = 63
        '
        'colAGP_NAZIV2
        '
        Me.colAGP_NAZIV2.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV2.Name = "colAGP_NAZIV2"
        Me.colAGP_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV2.Visible = True
        Me.colAGP_NAZIV2.VisibleIndex = 6
        Me.colAGP_NAZIV2.Width = 88
        '
        'colRMS_STATUS2
        '
        Me.colRMS_STATUS2.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS2.Name = "colRMS_STATUS2"
        Me.colRMS_STATUS2.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS2.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS2.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_STATUS2.Visible = True
        Me.colRMS_STATUS2.VisibleIndex = 7
        Me.colRMS_STATUS2.Width = 44
        '
        'colRMS_ULAZ2
        '
        Me.colRMS_ULAZ2.Caption = "KOLICINA"
        Me.colRMS_ULAZ2.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ2.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ2.Name = "colRMS_ULAZ2"
        Me.colRMS_ULAZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ2.Visible = True
        Me.colRMS_ULAZ2.VisibleIndex = 8
        Me.colRMS_ULAZ2.Width = 44
        '
        'colRMS_FC2
        '
        Me.colRMS_FC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC2.FieldName = "RMS_FC"
        Me.colRMS_FC2.Name = "colRMS_FC2"
        Me.colRMS_FC2.OptionsColumn.AllowEdit = False
        Me.colRMS_FC2.OptionsColumn.AllowFocus = False
        Me.colRMS_FC2.Visible = True
        Me.colRMS_FC2.VisibleIndex = 9
        Me.colRMS_FC2.Width = 44
        '
        'colRMS_ZAVISNI_NIV2
        '
        Me.colRMS_ZAVISNI_NIV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_ZAVISNI_NIV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ZAVISNI_NIV2.FieldName = "RMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV2.Name = "colRMS_ZAVISNI_NIV2"
        Me.colRMS_ZAVISNI_NIV2.OptionsColumn.AllowEdit = False
        Me.colRMS_ZAVISNI_NIV2.OptionsColumn.AllowFocus = False
        Me.colRMS_ZAVISNI_NIV2.Visible = True
        Me.colRMS_ZAVISNI_NIV2.VisibleIndex = 10
        Me.colRMS_ZAVISNI_NIV2.Width = 44
        '
        'colRMS_NC2
        '
        Me.colRMS_NC2.Caption = "NC"
        Me.colRMS_NC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC2.FieldName = "RMS_NC"
        Me.colRMS_NC2.Name = "colRMS_NC2"
        Me.colRMS_NC2.OptionsColumn.AllowEdit = False
        Me.colRMS_NC2.OptionsColumn.AllowFocus = False
        Me.colRMS_NC2.Visible = True
        Me.colRMS_NC2.VisibleIndex = 11
        Me.colRMS_NC2.Width = 44
        '
        'colRMS_MARZA2
        '
        Me.colRMS_MARZA2.Caption = "MARZA"
        Me.colRMS_MARZA2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA2.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA2.Name = "colRMS_MARZA2"
        Me.colRMS_MARZA2.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA2.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA2.Visible = True
        Me.colRMS_MARZA2.VisibleIndex = 12
        Me.colRMS_MARZA2.Width = 44
        '
        'colRMS_VPC2
        '
        Me.colRMS_VPC2.Caption = "CIJENABEZ"
        Me.colRMS_VPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC2.FieldName = "RMS_VPC"
        Me.colRMS_VPC2.Name = "colRMS_VPC2"
        Me.colRMS_VPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC2.Visible = True
        Me.colRMS_VPC2.VisibleIndex = 13
        Me.colRMS_VPC2.Width = 44
        '
        'colRMS_MPC2
        '
        Me.colRMS_MPC2.Caption = "CIJENASA"
        Me.colRMS_MPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC2.FieldName = "RMS_MPC"
        Me.colRMS_MPC2.Name = "colRMS_MPC2"
        Me.colRMS_MPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC2.Visible = True
        Me.colRMS_MPC2.VisibleIndex = 14
        Me.colRMS_MPC2.Width = 44
        '
        'colRMS_POPUSTPOS2
        '
        Me.colRMS_POPUSTPOS2.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS2.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS2.Name = "colRMS_POPUSTPOS2"
        Me.colRMS_POPUSTPOS2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS2.Visible = True
        Me.colRMS_POPUSTPOS2.VisibleIndex = 15
        Me.colRMS_POPUSTPOS2.Width = 44
        '
        'colRMS_POPUSTV2
        '
        Me.colRMS_POPUSTV2.Caption = "POPUST"
        Me.colRMS_POPUSTV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV2.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV2.Name = "colRMS_POPUSTV2"
        Me.colRMS_POPUSTV2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV2.Visible = True
        Me.colRMS_POPUSTV2.VisibleIndex = 16
        Me.colRMS_POPUSTV2.Width = 44
        '
        'colRMS_TARIFA2
        '
        Me.colRMS_TARIFA2.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA2.Name = "colRMS_TARIFA2"
        Me.colRMS_TARIFA2.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA2.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA2.Visible = True
        Me.colRMS_TARIFA2.VisibleIndex = 17
        Me.colRMS_TARIFA2.Width = 88
        '
        'colRMS_POREZ2
        '
        Me.colRMS_POREZ2.Caption = "POREZ"
        Me.colRMS_POREZ2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ2.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ2.Name = "colRMS_POREZ2"
        Me.colRMS_POREZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ2.Visible = True
        Me.colRMS_POREZ2.VisibleIndex = 18
        Me.colRMS_POREZ2.Width = 44
        '
        'colRMS_ULAZNV2
        '
        Me.colRMS_ULAZNV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZNV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZNV2.FieldName = "RMS_ULAZNV"
        Me.colRMS_ULAZNV2.Name = "colRMS_ULAZNV2"
        Me.colRMS_ULAZNV2.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZNV2.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZNV2.Visible = True
        Me.colRMS_ULAZNV2.VisibleIndex = 19
        Me.colRMS_ULAZNV2.Width = 57
        '
        'colART_ZAMJENSKI2
        '
        Me.colART_ZAMJENSKI2.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI2.Name = "colART_ZAMJENSKI2"
        Me.colART_ZAMJENSKI2.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI2.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI2.Visible = True
        Me.colART_ZAMJENSKI2.VisibleIndex = 20
        '
        'colRMS_GARANCIJA2
        '
        Me.colRMS_GARANCIJA2.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA2.Name = "colRMS_GARANCIJA2"
        Me.colRMS_GARANCIJA2.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA2.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA2.Visible = True
        Me.colRMS_GARANCIJA2.VisibleIndex = 21
        '
        'colRMS_POS_UDIOZAVODA2
        '
        Me.colRMS_POS_UDIOZAVODA2.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA2.Name = "colRMS_POS_UDIOZAVODA2"
        Me.colRMS_POS_UDIOZAVODA2.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA2.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA2.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_UDIOZAVODA2.Visible = True
        Me.colRMS_POS_UDIOZAVODA2.VisibleIndex = 22
        '
        'colRMS_FV2
        '
        Me.colRMS_FV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_FV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FV2.FieldName = "RMS_FV"
        Me.colRMS_FV2.Name = "colRMS_FV2"
        Me.colRMS_FV2.OptionsColumn.AllowEdit = False
        Me.colRMS_FV2.OptionsColumn.AllowFocus = False
        Me.colRMS_FV2.Visible = True
        Me.colRMS_FV2.VisibleIndex = 23
        '
        'colRMS_UNESENIBARKOD2
        '
        Me.colRMS_UNESENIBARKOD2.Caption = "GridColumn1"
        Me.colRMS_UNESENIBARKOD2.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD2.Name = "colRMS_UNESENIBARKOD2"
        Me.colRMS_UNESENIBARKOD2.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD2.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD2.Visible = True
        Me.colRMS_UNESENIBARKOD2.VisibleIndex = 24
        '
        'colRMS_ROK2
        '
        Me.colRMS_ROK2.Caption = "GridColumn1"
        Me.colRMS_ROK2.FieldName = "RMS_ROK"
        Me.colRMS_ROK2.Name = "colRMS_ROK2"
        Me.colRMS_ROK2.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK2.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK2.Visible = True
        Me.colRMS_ROK2.VisibleIndex = 25
        '
        'colRMS_POS_DOKTOR2
        '
        Me.colRMS_POS_DOKTOR2.FieldName = "RMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR2.Name = "colRMS_POS_DOKTOR2"
        Me.colRMS_POS_DOKTOR2.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_DOKTOR2.OptionsColumn.AllowFocus = False
        '
        'colRMS_DODATNIOPIS2
        '
        Me.colRMS_DODATNIOPIS2.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS2.Name = "colRMS_DODATNIOPIS2"
        Me.colRMS_DODATNIOPIS2.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS2.OptionsColumn.AllowFocus = False
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(1032, 604)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziSta.TabIndex = 37
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCZag
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'KalkulacijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1148, 657)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("KalkulacijeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1080, 670)
        Me.Name = "KalkulacijeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "KalkulacijeForm"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        Me.TableLayout.ResumeLayout(False)
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
