<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureSplitForm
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
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUSTOMSUMMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(509, 398)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(103, 32)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "btnSave"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 398)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkazi.TabIndex = 9
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(628, 80)
        Me.lblTIP.TabIndex = 10
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
            "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
            "ni plan kliknite na Print."
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 86)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(600, 306)
        Me.GCSta.TabIndex = 11
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_POPUSTRACUNICA, Me.colRMS_POPUSTOPIS, Me.colRMS_POREZ, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZMPV, Me.colVS, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colART_POS_PLUKASE, Me.colRMS_ROK, Me.colRMS_GARANCIJA, Me.colCUSTOMSUMMPV, Me.colART_ZAMJENSKI, Me.colART_PROIZVID})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        Me.GVSta.OptionsView.ShowIndicator = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "STAID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 76
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.Width = 45
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.Caption = "KOLICINA"
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.Caption = "NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.Width = 44
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.Caption = "MARZA"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.Width = 44
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.Caption = "CIJENABEZ"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.Width = 44
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "CIJENASA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 4
        Me.colRMS_MPC.Width = 128
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POPUSTPOS.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 5
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTV.Caption = "POPUST"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.Width = 44
        '
        'colRMS_POPUSTRACUNICA
        '
        Me.colRMS_POPUSTRACUNICA.Caption = "POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.Width = 44
        '
        'colRMS_POPUSTOPIS
        '
        Me.colRMS_POPUSTOPIS.Caption = "POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.Width = 44
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.Caption = "POREZ"
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.Width = 44
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZVPV.Caption = "IZNOSBEZ"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}")})
        Me.colRMS_IZLAZVPV.Visible = True
        Me.colRMS_IZLAZVPV.VisibleIndex = 6
        Me.colRMS_IZLAZVPV.Width = 76
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.Caption = "IZNOSSA"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 7
        Me.colRMS_IZLAZMPV.Width = 111
        '
        'colVS
        '
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        '
        'colCUSTOMSUMMPV
        '
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatString = "n6"
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOMSUMMPV.FieldName = "CUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.Name = "colCUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowEdit = False
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowFocus = False
        Me.colCUSTOMSUMMPV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        '
        'colART_PROIZVID
        '
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        '
        'FaktureSplitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnOtkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "FaktureSplitForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureSplitForm"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTRACUNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_POS_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOMSUMMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_PROIZVID As DevExpress.XtraGrid.Columns.GridColumn

End Class
