<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMUpitnaPivotSmjene
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMUpitnaPivotSmjene))
        Me.PG = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSKL_NAZIV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_DOK = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_DATDOK = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNP_NAZIV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMPV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_POS_SMJENA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_UPLATA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_PARTNER = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRMZ_PRIMALAC = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colUserName = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOdgodjenoPlacanje = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colP_TIP = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPartner_Naziv = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPrimalac_Naziv = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.col_RMZ_POS_KASA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblSklad = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnBrisiIzvjestaj = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpIzvjestaji = New DevExpress.XtraEditors.LookUpEdit()
        Me.doSmjene = New DevExpress.XtraEditors.TextEdit()
        Me.odSmjene = New DevExpress.XtraEditors.TextEdit()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.btnUcitaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnCSV = New DevExpress.XtraEditors.SimpleButton()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpIzvjestaji.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.doSmjene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.odSmjene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PG
        '
        Me.PG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PG.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colRMZ_SKLADISTE, Me.colSKL_NAZIV, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colNP_NAZIV, Me.colMPV, Me.colRMZ_POS_SMJENA, Me.colRMZ_UPLATA, Me.colRMZ_PARTNER, Me.colRMZ_PRIMALAC, Me.colUserName, Me.colOdgodjenoPlacanje, Me.colP_TIP, Me.colPartner_Naziv, Me.colPrimalac_Naziv, Me.col_RMZ_POS_KASA})
        Me.PG.Location = New System.Drawing.Point(12, 104)
        Me.PG.Name = "PG"
        Me.PG.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PG.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PG.Size = New System.Drawing.Size(875, 404)
        Me.PG.TabIndex = 32
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.AreaIndex = 2
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Width = 175
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.AreaIndex = 3
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colRMZ_DOK.AreaIndex = 0
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.Width = 228
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AreaIndex = 0
        Me.colRMZ_DATDOK.CellFormat.FormatString = "d"
        Me.colRMZ_DATDOK.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        '
        'colNP_NAZIV
        '
        Me.colNP_NAZIV.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colNP_NAZIV.AreaIndex = 0
        Me.colNP_NAZIV.FieldName = "NP_NAZIV"
        Me.colNP_NAZIV.Name = "colNP_NAZIV"
        '
        'colMPV
        '
        Me.colMPV.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colMPV.AreaIndex = 1
        Me.colMPV.CellFormat.FormatString = "n2"
        Me.colMPV.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.GrandTotalCellFormat.FormatString = "n2"
        Me.colMPV.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.Name = "colMPV"
        Me.colMPV.TotalCellFormat.FormatString = "n2"
        Me.colMPV.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.TotalValueFormat.FormatString = "n2"
        Me.colMPV.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.ValueFormat.FormatString = "n2"
        Me.colMPV.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'colRMZ_POS_SMJENA
        '
        Me.colRMZ_POS_SMJENA.AreaIndex = 1
        Me.colRMZ_POS_SMJENA.FieldName = "RMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.Name = "colRMZ_POS_SMJENA"
        '
        'colRMZ_UPLATA
        '
        Me.colRMZ_UPLATA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colRMZ_UPLATA.AreaIndex = 0
        Me.colRMZ_UPLATA.CellFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.FieldName = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.GrandTotalCellFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.Name = "colRMZ_UPLATA"
        Me.colRMZ_UPLATA.TotalCellFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.TotalValueFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.ValueFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.AreaIndex = 4
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.AreaIndex = 5
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        '
        'colUserName
        '
        Me.colUserName.AreaIndex = 6
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        '
        'colOdgodjenoPlacanje
        '
        Me.colOdgodjenoPlacanje.AreaIndex = 7
        Me.colOdgodjenoPlacanje.FieldName = "OdgodjenoPlacanje"
        Me.colOdgodjenoPlacanje.Name = "colOdgodjenoPlacanje"
        '
        'colP_TIP
        '
        Me.colP_TIP.AreaIndex = 8
        Me.colP_TIP.FieldName = "P_TIP"
        Me.colP_TIP.Name = "colP_TIP"
        '
        'colPartner_Naziv
        '
        Me.colPartner_Naziv.AreaIndex = 9
        Me.colPartner_Naziv.FieldName = "Partner_Naziv"
        Me.colPartner_Naziv.Name = "colPartner_Naziv"
        '
        'colPrimalac_Naziv
        '
        Me.colPrimalac_Naziv.AreaIndex = 10
        Me.colPrimalac_Naziv.FieldName = "Primalac_Naziv"
        Me.colPrimalac_Naziv.Name = "colPrimalac_Naziv"
        '
        'col_RMZ_POS_KASA
        '
        Me.col_RMZ_POS_KASA.AreaIndex = 11
        Me.col_RMZ_POS_KASA.Caption = "Kasa"
        Me.col_RMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.col_RMZ_POS_KASA.Name = "col_RMZ_POS_KASA"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.lblSklad)
        Me.PanelControl1.Controls.Add(Me.btnPrintaj)
        Me.PanelControl1.Controls.Add(Me.cboOpcije)
        Me.PanelControl1.Controls.Add(Me.btnBrisiIzvjestaj)
        Me.PanelControl1.Controls.Add(Me.LookUpIzvjestaji)
        Me.PanelControl1.Controls.Add(Me.doSmjene)
        Me.PanelControl1.Controls.Add(Me.odSmjene)
        Me.PanelControl1.Controls.Add(Me.btnOsvjezi)
        Me.PanelControl1.Controls.Add(Me.btnUcitaj)
        Me.PanelControl1.Controls.Add(Me.btnSnimi)
        Me.PanelControl1.Controls.Add(Me.LookUpSkladista)
        Me.PanelControl1.Controls.Add(Me.btnCSV)
        Me.PanelControl1.Controls.Add(Me.rgVrsta)
        Me.PanelControl1.Controls.Add(Me.cboPeriodi)
        Me.PanelControl1.Controls.Add(Me.deOdDatuma)
        Me.PanelControl1.Controls.Add(Me.lblOdDatuma)
        Me.PanelControl1.Controls.Add(Me.lblDoDatuma)
        Me.PanelControl1.Controls.Add(Me.deDodatuma)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(875, 90)
        Me.PanelControl1.TabIndex = 33
        '
        'lblSklad
        '
        Me.lblSklad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSklad.Location = New System.Drawing.Point(364, 9)
        Me.lblSklad.Name = "lblSklad"
        Me.lblSklad.Size = New System.Drawing.Size(24, 13)
        Me.lblSklad.TabIndex = 31
        Me.lblSklad.Text = "sklad"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(699, 58)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(60, 27)
        Me.btnPrintaj.TabIndex = 11
        Me.btnPrintaj.Text = "print"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(847, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 30
        '
        'btnBrisiIzvjestaj
        '
        Me.btnBrisiIzvjestaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisiIzvjestaj.Location = New System.Drawing.Point(567, 58)
        Me.btnBrisiIzvjestaj.Name = "btnBrisiIzvjestaj"
        Me.btnBrisiIzvjestaj.Size = New System.Drawing.Size(60, 27)
        Me.btnBrisiIzvjestaj.TabIndex = 9
        Me.btnBrisiIzvjestaj.Text = "briši"
        '
        'LookUpIzvjestaji
        '
        Me.LookUpIzvjestaji.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpIzvjestaji.EnterMoveNextControl = True
        Me.LookUpIzvjestaji.Location = New System.Drawing.Point(435, 32)
        Me.LookUpIzvjestaji.Name = "LookUpIzvjestaji"
        Me.LookUpIzvjestaji.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpIzvjestaji.Properties.Appearance.Options.UseFont = True
        Me.LookUpIzvjestaji.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpIzvjestaji.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpIzvjestaji.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpIzvjestaji.Properties.DropDownRows = 10
        Me.LookUpIzvjestaji.Properties.ImmediatePopup = True
        Me.LookUpIzvjestaji.Properties.NullText = ""
        Me.LookUpIzvjestaji.Properties.ShowFooter = False
        Me.LookUpIzvjestaji.Properties.ShowHeader = False
        Me.LookUpIzvjestaji.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpIzvjestaji.Size = New System.Drawing.Size(324, 20)
        Me.LookUpIzvjestaji.TabIndex = 11
        '
        'doSmjene
        '
        Me.doSmjene.EnterMoveNextControl = True
        Me.doSmjene.Location = New System.Drawing.Point(195, 65)
        Me.doSmjene.Name = "doSmjene"
        Me.doSmjene.Size = New System.Drawing.Size(114, 20)
        Me.doSmjene.TabIndex = 3
        Me.doSmjene.Visible = False
        '
        'odSmjene
        '
        Me.odSmjene.EnterMoveNextControl = True
        Me.odSmjene.Location = New System.Drawing.Point(70, 65)
        Me.odSmjene.Name = "odSmjene"
        Me.odSmjene.Size = New System.Drawing.Size(114, 20)
        Me.odSmjene.TabIndex = 1
        Me.odSmjene.Visible = False
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
        Me.btnOsvjezi.Location = New System.Drawing.Point(765, 5)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(80, 80)
        Me.btnOsvjezi.TabIndex = 6
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'btnUcitaj
        '
        Me.btnUcitaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj.Location = New System.Drawing.Point(501, 58)
        Me.btnUcitaj.Name = "btnUcitaj"
        Me.btnUcitaj.Size = New System.Drawing.Size(60, 27)
        Me.btnUcitaj.TabIndex = 8
        Me.btnUcitaj.Text = "učitaj"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(435, 58)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(60, 27)
        Me.btnSnimi.TabIndex = 7
        Me.btnSnimi.Text = "snimi"
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(435, 5)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpSkladista.Properties.Appearance.Options.UseFont = True
        Me.LookUpSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.ImmediatePopup = True
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpSkladista.Size = New System.Drawing.Size(324, 20)
        Me.LookUpSkladista.TabIndex = 5
        '
        'btnCSV
        '
        Me.btnCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV.Location = New System.Drawing.Point(633, 58)
        Me.btnCSV.Name = "btnCSV"
        Me.btnCSV.Size = New System.Drawing.Size(60, 27)
        Me.btnCSV.TabIndex = 10
        Me.btnCSV.Text = "CSV"
        '
        'rgVrsta
        '
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(219, 8)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "po datumu"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "po smjeni")})
        Me.rgVrsta.Size = New System.Drawing.Size(120, 61)
        Me.rgVrsta.TabIndex = 4
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(195, 17)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 9
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(71, 17)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deOdDatuma.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 40, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(11, 20)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(11, 46)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(70, 43)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDodatuma.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 52, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(115, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'SFD
        '
        Me.SFD.DefaultExt = "csv"
        Me.SFD.FileName = "Pivot_NaciniPlacanja"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.PG
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'RMUpitnaPivotSmjene
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 520)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PG)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(860, 530)
        Me.Name = "RMUpitnaPivotSmjene"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMUpitnaPivotSmjene"
        CType(Me.PG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpIzvjestaji.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.doSmjene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.odSmjene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PG As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colRMZ_DOK As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colNP_NAZIV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colMPV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colRMZ_POS_SMJENA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
    Friend WithEvents btnUcitaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnCSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents doSmjene As DevExpress.XtraEditors.TextEdit
    Friend WithEvents odSmjene As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colRMZ_UPLATA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colRMZ_PRIMALAC As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LookUpIzvjestaji As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnBrisiIzvjestaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSklad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colUserName As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colOdgodjenoPlacanje As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colP_TIP As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPartner_Naziv As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPrimalac_Naziv As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents col_RMZ_POS_KASA As DevExpress.XtraPivotGrid.PivotGridField
End Class
