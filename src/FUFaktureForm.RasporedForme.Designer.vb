Partial Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FUFaktureForm))
        lblPorez3.TextSize = New System.Drawing.Size(0, 0)
        lblPorez3.TextVisible = False
        lblCijenaSaPDV.Control = Me.ceMPC
        lblCijenaSaPDV.CustomizationFormText = "LayoutControlItem4"
        lblCijenaSaPDV.Location = New System.Drawing.Point(0, 96)
        lblCijenaSaPDV.MaxSize = New System.Drawing.Size(213, 24)
        lblCijenaSaPDV.MinSize = New System.Drawing.Size(213, 24)
        lblCijenaSaPDV.Name = "lblCijenaSaPDV"
        lblCijenaSaPDV.Size = New System.Drawing.Size(213, 24)
        lblCijenaSaPDV.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        lblCijenaSaPDV.TextSize = New System.Drawing.Size(82, 13)
        lblPopustPos.Control = Me.cePopustPos
        lblPopustPos.CustomizationFormText = "lblPopustPos"
        lblPopustPos.Location = New System.Drawing.Point(0, 120)
        lblPopustPos.MaxSize = New System.Drawing.Size(219, 24)
        lblPopustPos.MinSize = New System.Drawing.Size(171, 24)
        lblPopustPos.Name = "lblPopustPos"
        lblPopustPos.Size = New System.Drawing.Size(213, 24)
        lblPopustPos.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        lblPopustPos.TextSize = New System.Drawing.Size(82, 13)
        lblPopustIznos.Control = Me.cePopust
        lblPopustIznos.CustomizationFormText = "lblPopustIznos"
        lblPopustIznos.Location = New System.Drawing.Point(213, 120)
        lblPopustIznos.Name = "lblPopustIznos"
        lblPopustIznos.Size = New System.Drawing.Size(116, 24)
        lblPopustIznos.TextSize = New System.Drawing.Size(0, 0)
        lblPopustIznos.TextVisible = False
        lblIznos.Control = Me.ceIznos
        lblIznos.CustomizationFormText = "lblIznos"
        lblIznos.Location = New System.Drawing.Point(0, 144)
        lblIznos.MaxSize = New System.Drawing.Size(213, 24)
        lblIznos.MinSize = New System.Drawing.Size(213, 24)
        lblIznos.Name = "lblIznos"
        lblIznos.Size = New System.Drawing.Size(213, 24)
        lblIznos.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        lblIznos.TextSize = New System.Drawing.Size(82, 13)
        lblDodatniOpis.Control = Me.txtDodatniOpis
        lblDodatniOpis.CustomizationFormText = "lblDodatniOpis"
        lblDodatniOpis.Location = New System.Drawing.Point(0, 168)
        lblDodatniOpis.Name = "lblDodatniOpis"
        lblDodatniOpis.Size = New System.Drawing.Size(329, 216)
        lblDodatniOpis.TextSize = New System.Drawing.Size(82, 13)
        EmptySpaceItem1.AllowHotTrack = False
        EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        EmptySpaceItem1.Location = New System.Drawing.Point(329, 0)
        EmptySpaceItem1.MaxSize = New System.Drawing.Size(54, 0)
        EmptySpaceItem1.MinSize = New System.Drawing.Size(54, 10)
        EmptySpaceItem1.Name = "EmptySpaceItem1"
        EmptySpaceItem1.Size = New System.Drawing.Size(54, 384)
        EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        lblCijenaBezPDVaPopust.Control = Me.ceVPCPopust
        lblCijenaBezPDVaPopust.CustomizationFormText = "lblCijenaBezPDVaPopust"
        lblCijenaBezPDVaPopust.Location = New System.Drawing.Point(213, 48)
        lblCijenaBezPDVaPopust.Name = "lblCijenaBezPDVaPopust"
        lblCijenaBezPDVaPopust.Size = New System.Drawing.Size(116, 24)
        lblCijenaBezPDVaPopust.TextSize = New System.Drawing.Size(0, 0)
        lblCijenaBezPDVaPopust.TextVisible = False
        lblCijnenaSaPDVPopust.Control = Me.ceMPCPopust
        lblCijnenaSaPDVPopust.CustomizationFormText = "lblCijnenaSaPDVPopust"
        lblCijnenaSaPDVPopust.Location = New System.Drawing.Point(213, 96)
        lblCijnenaSaPDVPopust.Name = "lblCijnenaSaPDVPopust"
        lblCijnenaSaPDVPopust.Size = New System.Drawing.Size(116, 24)
        lblCijnenaSaPDVPopust.TextSize = New System.Drawing.Size(0, 0)
        lblCijnenaSaPDVPopust.TextVisible = False
        lblIznosBez.Control = Me.ceIznosBez
        lblIznosBez.CustomizationFormText = "lblIznosBez"
        lblIznosBez.Location = New System.Drawing.Point(213, 144)
        lblIznosBez.Name = "lblIznosBez"
        lblIznosBez.Size = New System.Drawing.Size(116, 24)
        lblIznosBez.TextSize = New System.Drawing.Size(0, 0)
        lblIznosBez.TextVisible = False
        EmptySpaceItem2.AllowHotTrack = False
        EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        EmptySpaceItem2.Location = New System.Drawing.Point(0, 384)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New System.Drawing.Size(874, 38)
        EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem3.AllowHotTrack = False
        EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        EmptySpaceItem3.Location = New System.Drawing.Point(383, 164)
        EmptySpaceItem3.Name = "EmptySpaceItem3"
        EmptySpaceItem3.Size = New System.Drawing.Size(186, 220)
        EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem4.AllowHotTrack = False
        EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        EmptySpaceItem4.Location = New System.Drawing.Point(569, 164)
        EmptySpaceItem4.Name = "EmptySpaceItem4"
        EmptySpaceItem4.Size = New System.Drawing.Size(305, 220)
        EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        lblTarifa.Control = LookUpTarifa
        lblTarifa.CustomizationFormText = "lblTarifa"
        lblTarifa.Location = New System.Drawing.Point(0, 72)
        lblTarifa.Name = "lblTarifa"
        lblTarifa.Size = New System.Drawing.Size(153, 24)
        lblTarifa.TextSize = New System.Drawing.Size(82, 13)
        lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        lbnSifra.Appearance.Options.UseBackColor = True
        lbnSifra.Appearance.Options.UseFont = True
        lbnSifra.Appearance.Options.UseForeColor = True
        lbnSifra.Appearance.Options.UseTextOptions = True
        lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        lbnSifra.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lbnSifra.Location = New System.Drawing.Point(4, 112)
        lbnSifra.Name = "lbnSifra"
        lbnSifra.Size = New System.Drawing.Size(888, 18)
        lbnSifra.TabIndex = 57
        lbnSifra.Text = "lbnSifra"
        GCSta2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GCSta2.Location = New System.Drawing.Point(4, 2)
        GCSta2.MainView = GVSta2
        GCSta2.MenuManager = Me.BarManager1
        GCSta2.Name = "GCSta2"
        GCSta2.Size = New System.Drawing.Size(888, 109)
        GCSta2.TabIndex = 56
        GCSta2.TabStop = False
        GCSta2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta2})
        GVSta2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colSTAID2, colSIFRA2, colKATBR2, colNAZIV2, colJM2, colGRUPA2, colRMS_STATUS2, colKOLICINA2, colNC2, colMARZA2, colCIJENABEZ2, colCIJENASA2, colPOPUSTPOS2, colPOPUST2, colPOREZ2, colIZNOSBEZ2, colIZNOSSA2, colVS2, colAGP_NAZIV2, colRMS_TARIFA2, colART_POS_PLUKASE2})
        GVSta2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GVSta2.GridControl = Me.GCSta2
        GVSta2.Name = "GVSta2"
        GVSta2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        GVSta2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        GVSta2.OptionsBehavior.AutoPopulateColumns = False
        GVSta2.OptionsBehavior.Editable = False
        GVSta2.OptionsBehavior.ReadOnly = True
        GVSta2.OptionsCustomization.AllowColumnMoving = False
        GVSta2.OptionsCustomization.AllowColumnResizing = False
        GVSta2.OptionsCustomization.AllowFilter = False
        GVSta2.OptionsCustomization.AllowGroup = False
        GVSta2.OptionsCustomization.AllowQuickHideColumns = False
        GVSta2.OptionsCustomization.AllowSort = False
        GVSta2.OptionsFilter.AllowColumnMRUFilterList = False
        GVSta2.OptionsFilter.AllowFilterEditor = False
        GVSta2.OptionsFilter.AllowMRUFilterList = False
        GVSta2.OptionsMenu.EnableColumnMenu = False
        GVSta2.OptionsMenu.EnableFooterMenu = False
        GVSta2.OptionsMenu.EnableGroupPanelMenu = False
        GVSta2.OptionsNavigation.UseTabKey = False
        GVSta2.OptionsView.ShowGroupPanel = False
        GVSta2.OptionsView.ShowIndicator = False
        colSTAID2.Caption = "STAID"
        colSTAID2.FieldName = "RMS_ID"
        colSTAID2.Name = "colSTAID2"
        colSTAID2.OptionsColumn.AllowEdit = False
        colSTAID2.OptionsColumn.AllowFocus = False
        colSIFRA2.Caption = "SIFRA"
        colSIFRA2.FieldName = "RMS_SIFRA"
        colSIFRA2.Name = "colSIFRA2"
        colSIFRA2.OptionsColumn.AllowEdit = False
        colSIFRA2.OptionsColumn.AllowFocus = False
        colSIFRA2.Visible = True
        colSIFRA2.VisibleIndex = 0
        colKATBR2.Caption = "KATBR"
        colKATBR2.FieldName = "ART_KATBR"
        colKATBR2.Name = "colKATBR2"
        colKATBR2.OptionsColumn.AllowEdit = False
        colKATBR2.OptionsColumn.AllowFocus = False
        colNAZIV2.Caption = "NAZIV"
        colNAZIV2.FieldName = "ART_NAZIV"
        colNAZIV2.Name = "colNAZIV2"
        colNAZIV2.OptionsColumn.AllowEdit = False
        colNAZIV2.OptionsColumn.AllowFocus = False
        colNAZIV2.Visible = True
        colNAZIV2.VisibleIndex = 1
        colJM2.Caption = "JM"
        colJM2.FieldName = "ART_JM"
        colJM2.Name = "colJM2"
        colJM2.OptionsColumn.AllowEdit = False
        colJM2.OptionsColumn.AllowFocus = False
        colJM2.Visible = True
        colJM2.VisibleIndex = 2
        colGRUPA2.Caption = "GRUPA"
        colGRUPA2.FieldName = "ART_GRUPA"
        colGRUPA2.Name = "colGRUPA2"
        colGRUPA2.OptionsColumn.AllowEdit = False
        colGRUPA2.OptionsColumn.AllowFocus = False
        colRMS_STATUS2.FieldName = "RMS_STATUS"
        colRMS_STATUS2.Name = "colRMS_STATUS2"
        colRMS_STATUS2.OptionsColumn.AllowEdit = False
        colRMS_STATUS2.OptionsColumn.AllowFocus = False
        colKOLICINA2.AppearanceHeader.Options.UseTextOptions = True
        colKOLICINA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colKOLICINA2.Caption = "KOLICINA"
        colKOLICINA2.DisplayFormat.FormatString = "n2"
        colKOLICINA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colKOLICINA2.FieldName = "RMS_IZLAZ"
        colKOLICINA2.Name = "colKOLICINA2"
        colKOLICINA2.OptionsColumn.AllowEdit = False
        colKOLICINA2.OptionsColumn.AllowFocus = False
        colKOLICINA2.Visible = True
        colKOLICINA2.VisibleIndex = 3
        colNC2.AppearanceHeader.Options.UseTextOptions = True
        colNC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colNC2.Caption = "NC"
        colNC2.DisplayFormat.FormatString = "n2"
        colNC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colNC2.FieldName = "RMS_NC"
        colNC2.Name = "colNC2"
        colNC2.OptionsColumn.AllowEdit = False
        colNC2.OptionsColumn.AllowFocus = False
        colMARZA2.AppearanceHeader.Options.UseTextOptions = True
        colMARZA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colMARZA2.Caption = "MARZA"
        colMARZA2.DisplayFormat.FormatString = "n2"
        colMARZA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colMARZA2.FieldName = "RMS_MARZA"
        colMARZA2.Name = "colMARZA2"
        colMARZA2.OptionsColumn.AllowEdit = False
        colMARZA2.OptionsColumn.AllowFocus = False
        colCIJENABEZ2.AppearanceHeader.Options.UseTextOptions = True
        colCIJENABEZ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCIJENABEZ2.Caption = "CIJENABEZ"
        colCIJENABEZ2.DisplayFormat.FormatString = "n2"
        colCIJENABEZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCIJENABEZ2.FieldName = "RMS_VPC"
        colCIJENABEZ2.Name = "colCIJENABEZ2"
        colCIJENABEZ2.OptionsColumn.AllowEdit = False
        colCIJENABEZ2.OptionsColumn.AllowFocus = False
        colCIJENABEZ2.Visible = True
        colCIJENABEZ2.VisibleIndex = 4
        colCIJENASA2.AppearanceHeader.Options.UseTextOptions = True
        colCIJENASA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCIJENASA2.Caption = "CIJENASA"
        colCIJENASA2.DisplayFormat.FormatString = "n2"
        colCIJENASA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCIJENASA2.FieldName = "RMS_MPC"
        colCIJENASA2.Name = "colCIJENASA2"
        colCIJENASA2.OptionsColumn.AllowEdit = False
        colCIJENASA2.OptionsColumn.AllowFocus = False
        colCIJENASA2.Visible = True
        colCIJENASA2.VisibleIndex = 5
        colPOPUSTPOS2.AppearanceHeader.Options.UseTextOptions = True
        colPOPUSTPOS2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPOPUSTPOS2.Caption = "POPUSTPOS"
        colPOPUSTPOS2.DisplayFormat.FormatString = "n2"
        colPOPUSTPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPOPUSTPOS2.FieldName = "RMS_POPUSTPOS"
        colPOPUSTPOS2.Name = "colPOPUSTPOS2"
        colPOPUSTPOS2.OptionsColumn.AllowEdit = False
        colPOPUSTPOS2.OptionsColumn.AllowFocus = False
        colPOPUSTPOS2.Visible = True
        colPOPUSTPOS2.VisibleIndex = 6
        colPOPUST2.AppearanceHeader.Options.UseTextOptions = True
        colPOPUST2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPOPUST2.Caption = "POPUST"
        colPOPUST2.DisplayFormat.FormatString = "n2"
        colPOPUST2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPOPUST2.FieldName = "RMS_POPUSTV"
        colPOPUST2.Name = "colPOPUST2"
        colPOPUST2.OptionsColumn.AllowEdit = False
        colPOPUST2.OptionsColumn.AllowFocus = False
        colPOPUST2.Visible = True
        colPOPUST2.VisibleIndex = 7
        colPOREZ2.AppearanceHeader.Options.UseTextOptions = True
        colPOREZ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPOREZ2.Caption = "POREZ"
        colPOREZ2.DisplayFormat.FormatString = "n2"
        colPOREZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPOREZ2.FieldName = "RMS_POREZ"
        colPOREZ2.Name = "colPOREZ2"
        colPOREZ2.OptionsColumn.AllowEdit = False
        colPOREZ2.OptionsColumn.AllowFocus = False
        colPOREZ2.Visible = True
        colPOREZ2.VisibleIndex = 8
        colIZNOSBEZ2.AppearanceHeader.Options.UseTextOptions = True
        colIZNOSBEZ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colIZNOSBEZ2.Caption = "IZNOSBEZ"
        colIZNOSBEZ2.DisplayFormat.FormatString = "n2"
        colIZNOSBEZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colIZNOSBEZ2.FieldName = "RMS_IZLAZVPV"
        colIZNOSBEZ2.Name = "colIZNOSBEZ2"
        colIZNOSBEZ2.OptionsColumn.AllowEdit = False
        colIZNOSBEZ2.OptionsColumn.AllowFocus = False
        colIZNOSBEZ2.Visible = True
        colIZNOSBEZ2.VisibleIndex = 9
        colIZNOSSA2.AppearanceHeader.Options.UseTextOptions = True
        colIZNOSSA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colIZNOSSA2.Caption = "IZNOSSA"
        colIZNOSSA2.DisplayFormat.FormatString = "n2"
        colIZNOSSA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colIZNOSSA2.FieldName = "RMS_IZLAZMPV"
        colIZNOSSA2.Name = "colIZNOSSA2"
        colIZNOSSA2.OptionsColumn.AllowEdit = False
        colIZNOSSA2.OptionsColumn.AllowFocus = False
        colIZNOSSA2.Visible = True
        colIZNOSSA2.VisibleIndex = 10
        colVS2.Caption = "VS"
        colVS2.FieldName = "VS"
        colVS2.Name = "colVS2"
        colVS2.OptionsColumn.AllowEdit = False
        colVS2.OptionsColumn.AllowFocus = False
        colAGP_NAZIV2.FieldName = "AGP_NAZIV"
        colAGP_NAZIV2.Name = "colAGP_NAZIV2"
        colAGP_NAZIV2.OptionsColumn.AllowEdit = False
        colAGP_NAZIV2.OptionsColumn.AllowFocus = False
        colRMS_TARIFA2.FieldName = "RMS_TARIFA"
        colRMS_TARIFA2.Name = "colRMS_TARIFA2"
        colRMS_TARIFA2.OptionsColumn.AllowEdit = False
        colRMS_TARIFA2.OptionsColumn.AllowFocus = False
        colART_POS_PLUKASE2.Caption = "PLU"
        colART_POS_PLUKASE2.FieldName = "ART_POS_PLUKASE"
        colART_POS_PLUKASE2.Name = "colART_POS_PLUKASE2"
        colART_POS_PLUKASE2.OptionsColumn.AllowEdit = False
        colART_POS_PLUKASE2.OptionsColumn.AllowFocus = False
        btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnOtkaziSta.Location = New System.Drawing.Point(783, 564)
        btnOtkaziSta.Name = "btnOtkaziSta"
        btnOtkaziSta.Size = New System.Drawing.Size(103, 32)
        btnOtkaziSta.TabIndex = 55
        btnOtkaziSta.Text = "btnOtkaziSta"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = btnIzlaz
        Me.ClientSize = New System.Drawing.Size(921, 613)
        Me.Controls.Add(pnlSta)
        Me.Controls.Add(pnlZag)
        Me.Controls.Add(SCC)
        Me.Controls.Add(barDockControlLeft)
        Me.Controls.Add(barDockControlRight)
        Me.Controls.Add(barDockControlBottom)
        Me.Controls.Add(barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("FUFaktureForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(864, 540)
        Me.Name = "FUFaktureForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FUFaktureForm"
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.PopupZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStatVrijednostIzvoza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCCijene.ResumeLayout(False)
        CType(Me.rgVrstaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBFStornoDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDpoDani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.LayoutStavki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutStavki.ResumeLayout(False)
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZadnjaFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCZadnjaFaktura.ResumeLayout(False)
        CType(Me.GCUkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCUkupno.ResumeLayout(False)
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKolicina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCijenaBezPDVa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZadnjaFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPorez2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPorez3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCijenaSaPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDodatniOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCijenaBezPDVaPopust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCijnenaSaPDVPopust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznosBez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
