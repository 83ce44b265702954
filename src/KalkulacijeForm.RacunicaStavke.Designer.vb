Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtPorezPosA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPorezPosA.Properties.Appearance.Options.UseFont = True
        Me.txtPorezPosA.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPorezPosA.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPorezPosA.Size = New System.Drawing.Size(56, 20)
        Me.txtPorezPosA.StyleController = Me.LayoutControlStavki
        Me.txtPorezPosA.TabIndex = 27
        Me.txtPorezPosA.TabStop = False
        '
        'txtPorezA
        '
        Me.txtPorezA.Enabled = False
        Me.txtPorezA.Location = New System.Drawing.Point(244, 369)
        Me.txtPorezA.MenuManager = Me.BarManager1
        Me.txtPorezA.Name = "txtPorezA"
        Me.txtPorezA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPorezA.Properties.Appearance.Options.UseFont = True
        Me.txtPorezA.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPorezA.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezA.Size = New System.Drawing.Size(76, 20)
        Me.txtPorezA.StyleController = Me.LayoutControlStavki
        Me.txtPorezA.TabIndex = 28
        Me.txtPorezA.TabStop = False
        '
        'txtDodatniTekstA
        '
        Me.txtDodatniTekstA.EnterMoveNextControl = True
        Me.txtDodatniTekstA.Location = New System.Drawing.Point(115, 417)
        Me.txtDodatniTekstA.MenuManager = Me.BarManager1
        Me.txtDodatniTekstA.Name = "txtDodatniTekstA"
        Me.txtDodatniTekstA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDodatniTekstA.Properties.Appearance.Options.UseFont = True
        Me.txtDodatniTekstA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDodatniTekstA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDodatniTekstA.Properties.MaxLength = 100
        Me.txtDodatniTekstA.Size = New System.Drawing.Size(514, 20)
        Me.txtDodatniTekstA.StyleController = Me.LayoutControlStavki
        Me.txtDodatniTekstA.TabIndex = 20
        '
        'FCKalk
        '
        Me.FCKalk.Enabled = False
        Me.FCKalk.Location = New System.Drawing.Point(499, 127)
        Me.FCKalk.MenuManager = Me.BarManager1
        Me.FCKalk.Name = "FCKalk"
        Me.FCKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCKalk.Properties.Appearance.Options.UseFont = True
        Me.FCKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.FCKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.FCKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.FCKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.FCKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FCKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.FCKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.FCKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FCKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.FCKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FCKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.FCKalk.Properties.ReadOnly = True
        Me.FCKalk.Size = New System.Drawing.Size(130, 20)
        Me.FCKalk.StyleController = Me.LayoutControlStavki
        Me.FCKalk.TabIndex = 31
        Me.FCKalk.TabStop = False
        '
        'PopustStavka
        '
        Me.PopustStavka.Enabled = False
        Me.PopustStavka.Location = New System.Drawing.Point(373, 151)
        Me.PopustStavka.MenuManager = Me.BarManager1
        Me.PopustStavka.Name = "PopustStavka"
        Me.PopustStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustStavka.Properties.Appearance.Options.UseFont = True
        Me.PopustStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.PopustStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.PopustStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.PopustStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.PopustStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PopustStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.PopustStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.PopustStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PopustStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.PopustStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PopustStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.PopustStavka.Properties.ReadOnly = True
        Me.PopustStavka.Size = New System.Drawing.Size(118, 20)
        Me.PopustStavka.StyleController = Me.LayoutControlStavki
        Me.PopustStavka.TabIndex = 32
        Me.PopustStavka.TabStop = False
        '
        'PopustKalk
        '
        Me.PopustKalk.Enabled = False
        Me.PopustKalk.Location = New System.Drawing.Point(499, 151)
        Me.PopustKalk.MenuManager = Me.BarManager1
        Me.PopustKalk.Name = "PopustKalk"
        Me.PopustKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustKalk.Properties.Appearance.Options.UseFont = True
        Me.PopustKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.PopustKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.PopustKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.PopustKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.PopustKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PopustKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopustKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.PopustKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.PopustKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PopustKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.PopustKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PopustKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.PopustKalk.Properties.ReadOnly = True
        Me.PopustKalk.Size = New System.Drawing.Size(130, 20)
        Me.PopustKalk.StyleController = Me.LayoutControlStavki
        Me.PopustKalk.TabIndex = 33
        Me.PopustKalk.TabStop = False
        '
        'NetoFCKalk
        '
        Me.NetoFCKalk.Enabled = False
        Me.NetoFCKalk.Location = New System.Drawing.Point(500, 201)
        Me.NetoFCKalk.MenuManager = Me.BarManager1
        Me.NetoFCKalk.Name = "NetoFCKalk"
        Me.NetoFCKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKalk.Properties.Appearance.Options.UseFont = True
        Me.NetoFCKalk.Properties.Appearance.Options.UseTextOptions = True
        Me.NetoFCKalk.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.NetoFCKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NetoFCKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NetoFCKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.NetoFCKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NetoFCKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.NetoFCKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.NetoFCKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NetoFCKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.NetoFCKalk.Properties.ReadOnly = True
        Me.NetoFCKalk.Size = New System.Drawing.Size(129, 20)
        Me.NetoFCKalk.StyleController = Me.LayoutControlStavki
        Me.NetoFCKalk.TabIndex = 34
        Me.NetoFCKalk.TabStop = False
        '
        'NetoFCKMStavka
        '
        Me.NetoFCKMStavka.Enabled = False
        Me.NetoFCKMStavka.Location = New System.Drawing.Point(373, 249)
        Me.NetoFCKMStavka.MenuManager = Me.BarManager1
        Me.NetoFCKMStavka.Name = "NetoFCKMStavka"
        Me.NetoFCKMStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMStavka.Properties.Appearance.Options.UseFont = True
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.NetoFCKMStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKMStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NetoFCKMStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.NetoFCKMStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKMStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.NetoFCKMStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NetoFCKMStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.NetoFCKMStavka.Properties.ReadOnly = True
        Me.NetoFCKMStavka.Size = New System.Drawing.Size(119, 20)
        Me.NetoFCKMStavka.StyleController = Me.LayoutControlStavki
        Me.NetoFCKMStavka.TabIndex = 36
        Me.NetoFCKMStavka.TabStop = False
        '
        'NetoFCKMKalk
        '
        Me.NetoFCKMKalk.Enabled = False
        Me.NetoFCKMKalk.Location = New System.Drawing.Point(500, 249)
        Me.NetoFCKMKalk.MenuManager = Me.BarManager1
        Me.NetoFCKMKalk.Name = "NetoFCKMKalk"
        Me.NetoFCKMKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMKalk.Properties.Appearance.Options.UseFont = True
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.NetoFCKMKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKMKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCKMKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NetoFCKMKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.NetoFCKMKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NetoFCKMKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.NetoFCKMKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NetoFCKMKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.NetoFCKMKalk.Properties.ReadOnly = True
        Me.NetoFCKMKalk.Size = New System.Drawing.Size(129, 20)
        Me.NetoFCKMKalk.StyleController = Me.LayoutControlStavki
        Me.NetoFCKMKalk.TabIndex = 37
        Me.NetoFCKMKalk.TabStop = False
        '
        'ZavisniStavka
        '
        Me.ZavisniStavka.Enabled = False
        Me.ZavisniStavka.Location = New System.Drawing.Point(373, 273)
        Me.ZavisniStavka.MenuManager = Me.BarManager1
        Me.ZavisniStavka.Name = "ZavisniStavka"
        Me.ZavisniStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniStavka.Properties.Appearance.Options.UseFont = True
        Me.ZavisniStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.ZavisniStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ZavisniStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ZavisniStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.ZavisniStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ZavisniStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.ZavisniStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.ZavisniStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ZavisniStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.ZavisniStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ZavisniStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.ZavisniStavka.Properties.ReadOnly = True
        Me.ZavisniStavka.Size = New System.Drawing.Size(119, 20)
        Me.ZavisniStavka.StyleController = Me.LayoutControlStavki
        Me.ZavisniStavka.TabIndex = 38
        Me.ZavisniStavka.TabStop = False
        '
        'ZavisniKalk
        '
        Me.ZavisniKalk.Enabled = False
        Me.ZavisniKalk.Location = New System.Drawing.Point(500, 273)
        Me.ZavisniKalk.MenuManager = Me.BarManager1
        Me.ZavisniKalk.Name = "ZavisniKalk"
        Me.ZavisniKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniKalk.Properties.Appearance.Options.UseFont = True
        Me.ZavisniKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.ZavisniKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ZavisniKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ZavisniKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.ZavisniKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ZavisniKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZavisniKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.ZavisniKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.ZavisniKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ZavisniKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.ZavisniKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ZavisniKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.ZavisniKalk.Properties.ReadOnly = True
        Me.ZavisniKalk.Size = New System.Drawing.Size(129, 20)
        Me.ZavisniKalk.StyleController = Me.LayoutControlStavki
        Me.ZavisniKalk.TabIndex = 39
        Me.ZavisniKalk.TabStop = False
        '
        'NCStavka
        '
        Me.NCStavka.Enabled = False
        Me.NCStavka.Location = New System.Drawing.Point(373, 297)
        Me.NCStavka.MenuManager = Me.BarManager1
        Me.NCStavka.Name = "NCStavka"
        Me.NCStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCStavka.Properties.Appearance.Options.UseFont = True
        Me.NCStavka.Properties.Appearance.Options.UseTextOptions = True
        Me.NCStavka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.NCStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NCStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.NCStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.NCStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.NCStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NCStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.NCStavka.Properties.ReadOnly = True
        Me.NCStavka.Size = New System.Drawing.Size(119, 20)
        Me.NCStavka.StyleController = Me.LayoutControlStavki
        Me.NCStavka.TabIndex = 40
        Me.NCStavka.TabStop = False
        '
        'NCKalk
        '
        Me.NCKalk.Enabled = False
        Me.NCKalk.Location = New System.Drawing.Point(500, 297)
        Me.NCKalk.MenuManager = Me.BarManager1
        Me.NCKalk.Name = "NCKalk"
        Me.NCKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCKalk.Properties.Appearance.Options.UseFont = True
        Me.NCKalk.Properties.Appearance.Options.UseTextOptions = True
        Me.NCKalk.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.NCKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NCKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.NCKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NCKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.NCKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NCKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.NCKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NCKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.NCKalk.Properties.ReadOnly = True
        Me.NCKalk.Size = New System.Drawing.Size(129, 20)
        Me.NCKalk.StyleController = Me.LayoutControlStavki
        Me.NCKalk.TabIndex = 41
        Me.NCKalk.TabStop = False
        '
        'MarzaStavka
        '
        Me.MarzaStavka.Enabled = False
        Me.MarzaStavka.Location = New System.Drawing.Point(373, 321)
        Me.MarzaStavka.MenuManager = Me.BarManager1
        Me.MarzaStavka.Name = "MarzaStavka"
        Me.MarzaStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaStavka.Properties.Appearance.Options.UseFont = True
        Me.MarzaStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.MarzaStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.MarzaStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MarzaStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.MarzaStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MarzaStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.MarzaStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.MarzaStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MarzaStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.MarzaStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MarzaStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.MarzaStavka.Properties.ReadOnly = True
        Me.MarzaStavka.Size = New System.Drawing.Size(119, 20)
        Me.MarzaStavka.StyleController = Me.LayoutControlStavki
        Me.MarzaStavka.TabIndex = 42
        Me.MarzaStavka.TabStop = False
        '
        'MarzaKalk
        '
        Me.MarzaKalk.Enabled = False
        Me.MarzaKalk.Location = New System.Drawing.Point(500, 321)
        Me.MarzaKalk.MenuManager = Me.BarManager1
        Me.MarzaKalk.Name = "MarzaKalk"
        Me.MarzaKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaKalk.Properties.Appearance.Options.UseFont = True
        Me.MarzaKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.MarzaKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.MarzaKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MarzaKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.MarzaKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MarzaKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarzaKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.MarzaKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.MarzaKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MarzaKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.MarzaKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MarzaKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.MarzaKalk.Properties.ReadOnly = True
        Me.MarzaKalk.Size = New System.Drawing.Size(129, 20)
        Me.MarzaKalk.StyleController = Me.LayoutControlStavki
        Me.MarzaKalk.TabIndex = 43
        Me.MarzaKalk.TabStop = False
        '
        'VPCStavka
        '
        Me.VPCStavka.Enabled = False
        Me.VPCStavka.Location = New System.Drawing.Point(373, 345)
        Me.VPCStavka.MenuManager = Me.BarManager1
        Me.VPCStavka.Name = "VPCStavka"
        Me.VPCStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCStavka.Properties.Appearance.Options.UseFont = True
        Me.VPCStavka.Properties.Appearance.Options.UseTextOptions = True
        Me.VPCStavka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VPCStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.VPCStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.VPCStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.VPCStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.VPCStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VPCStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.VPCStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.VPCStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VPCStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.VPCStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPCStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.VPCStavka.Properties.ReadOnly = True
        Me.VPCStavka.Size = New System.Drawing.Size(119, 20)
        Me.VPCStavka.StyleController = Me.LayoutControlStavki
        Me.VPCStavka.TabIndex = 44
        Me.VPCStavka.TabStop = False
        '
        'VPCKalk
        '
        Me.VPCKalk.Enabled = False
        Me.VPCKalk.Location = New System.Drawing.Point(500, 345)
        Me.VPCKalk.MenuManager = Me.BarManager1
        Me.VPCKalk.Name = "VPCKalk"
        Me.VPCKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCKalk.Properties.Appearance.Options.UseFont = True
        Me.VPCKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.VPCKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.VPCKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.VPCKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.VPCKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VPCKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VPCKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.VPCKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.VPCKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VPCKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.VPCKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VPCKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.VPCKalk.Properties.ReadOnly = True
        Me.VPCKalk.Size = New System.Drawing.Size(129, 20)
        Me.VPCKalk.StyleController = Me.LayoutControlStavki
        Me.VPCKalk.TabIndex = 45
        Me.VPCKalk.TabStop = False
        '
        'PorezStavka
        '
        Me.PorezStavka.Enabled = False
        Me.PorezStavka.Location = New System.Drawing.Point(373, 369)
        Me.PorezStavka.MenuManager = Me.BarManager1
        Me.PorezStavka.Name = "PorezStavka"
        Me.PorezStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezStavka.Properties.Appearance.Options.UseFont = True
        Me.PorezStavka.Properties.Appearance.Options.UseTextOptions = True
        Me.PorezStavka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.PorezStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.PorezStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.PorezStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.PorezStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.PorezStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.PorezStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.PorezStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PorezStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.PorezStavka.Properties.ReadOnly = True
        Me.PorezStavka.Size = New System.Drawing.Size(119, 20)
        Me.PorezStavka.StyleController = Me.LayoutControlStavki
        Me.PorezStavka.TabIndex = 46
        Me.PorezStavka.TabStop = False
        '
        'PorezKalk
        '
        Me.PorezKalk.Enabled = False
        Me.PorezKalk.Location = New System.Drawing.Point(500, 369)
        Me.PorezKalk.MenuManager = Me.BarManager1
        Me.PorezKalk.Name = "PorezKalk"
        Me.PorezKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezKalk.Properties.Appearance.Options.UseFont = True
        Me.PorezKalk.Properties.Appearance.Options.UseTextOptions = True
        Me.PorezKalk.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.PorezKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.PorezKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.PorezKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.PorezKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PorezKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.PorezKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.PorezKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PorezKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.PorezKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PorezKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.PorezKalk.Properties.ReadOnly = True
        Me.PorezKalk.Size = New System.Drawing.Size(129, 20)
        Me.PorezKalk.StyleController = Me.LayoutControlStavki
        Me.PorezKalk.TabIndex = 47
        Me.PorezKalk.TabStop = False
        '
        'MPCStavka
        '
        Me.MPCStavka.Enabled = False
        Me.MPCStavka.Location = New System.Drawing.Point(373, 393)
        Me.MPCStavka.MenuManager = Me.BarManager1
        Me.MPCStavka.Name = "MPCStavka"
    End Sub

End Class
