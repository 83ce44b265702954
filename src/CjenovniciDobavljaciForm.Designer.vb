<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenovniciDobavljaciForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenovniciDobavljaciForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCD_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOBAVLJAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDobavljac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ZT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARZAPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_EAN13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MASABRUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MASANETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ZAPREMINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_PAKOVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.SlikaExcel = New System.Windows.Forms.PictureBox()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.gcImport = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GLEDobav = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazImport = New DevExpress.XtraEditors.SimpleButton()
        Me.chkHeader = New DevExpress.XtraEditors.CheckEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlikaExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcImport.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLEDobav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(924, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(1002, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na No" & _
    "vi. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 86)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(976, 452)
        Me.GControl.TabIndex = 16
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCD_ID, Me.colCD_DOBAVLJAC, Me.colDobavljac, Me.colCD_SIFRA, Me.colCD_KATBR, Me.colCD_NAZIV, Me.colCD_FC, Me.colCD_ZT, Me.colCD_NC, Me.colCD_MARZAPOS, Me.colCD_CIJENABEZ, Me.colCD_CIJENASA, Me.colCD_TARIFA, Me.colCD_DATUM, Me.colCD_EAN13, Me.colCD_MASABRUTO, Me.colCD_MASANETO, Me.colCD_ZAPREMINA, Me.colCD_PAKOVANJE, Me.colCD_MARKA, Me.colCD_BREND, Me.colCD_ORGBROJ})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupedColumns = True
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colCD_ID
        '
        Me.colCD_ID.FieldName = "CD_ID"
        Me.colCD_ID.Name = "colCD_ID"
        Me.colCD_ID.OptionsColumn.AllowEdit = False
        Me.colCD_ID.OptionsColumn.AllowFocus = False
        Me.colCD_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCD_DOBAVLJAC
        '
        Me.colCD_DOBAVLJAC.FieldName = "CD_DOBAVLJAC"
        Me.colCD_DOBAVLJAC.Name = "colCD_DOBAVLJAC"
        Me.colCD_DOBAVLJAC.OptionsColumn.AllowEdit = False
        Me.colCD_DOBAVLJAC.OptionsColumn.AllowFocus = False
        Me.colCD_DOBAVLJAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colDobavljac
        '
        Me.colDobavljac.FieldName = "Dobavljac"
        Me.colDobavljac.Name = "colDobavljac"
        Me.colDobavljac.OptionsColumn.AllowEdit = False
        Me.colDobavljac.OptionsColumn.AllowFocus = False
        Me.colDobavljac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colDobavljac.Visible = True
        Me.colDobavljac.VisibleIndex = 0
        Me.colDobavljac.Width = 88
        '
        'colCD_SIFRA
        '
        Me.colCD_SIFRA.FieldName = "CD_SIFRA"
        Me.colCD_SIFRA.Name = "colCD_SIFRA"
        Me.colCD_SIFRA.OptionsColumn.AllowEdit = False
        Me.colCD_SIFRA.OptionsColumn.AllowFocus = False
        Me.colCD_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_SIFRA.Visible = True
        Me.colCD_SIFRA.VisibleIndex = 1
        Me.colCD_SIFRA.Width = 88
        '
        'colCD_KATBR
        '
        Me.colCD_KATBR.FieldName = "CD_KATBR"
        Me.colCD_KATBR.Name = "colCD_KATBR"
        Me.colCD_KATBR.OptionsColumn.AllowEdit = False
        Me.colCD_KATBR.OptionsColumn.AllowFocus = False
        Me.colCD_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_KATBR.Visible = True
        Me.colCD_KATBR.VisibleIndex = 2
        Me.colCD_KATBR.Width = 88
        '
        'colCD_NAZIV
        '
        Me.colCD_NAZIV.FieldName = "CD_NAZIV"
        Me.colCD_NAZIV.Name = "colCD_NAZIV"
        Me.colCD_NAZIV.OptionsColumn.AllowEdit = False
        Me.colCD_NAZIV.OptionsColumn.AllowFocus = False
        Me.colCD_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colCD_NAZIV.Visible = True
        Me.colCD_NAZIV.VisibleIndex = 3
        Me.colCD_NAZIV.Width = 120
        '
        'colCD_FC
        '
        Me.colCD_FC.DisplayFormat.FormatString = "n2"
        Me.colCD_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_FC.FieldName = "CD_FC"
        Me.colCD_FC.Name = "colCD_FC"
        Me.colCD_FC.OptionsColumn.AllowEdit = False
        Me.colCD_FC.OptionsColumn.AllowFocus = False
        Me.colCD_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_FC.Visible = True
        Me.colCD_FC.VisibleIndex = 4
        Me.colCD_FC.Width = 86
        '
        'colCD_ZT
        '
        Me.colCD_ZT.DisplayFormat.FormatString = "n2"
        Me.colCD_ZT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_ZT.FieldName = "CD_ZT"
        Me.colCD_ZT.Name = "colCD_ZT"
        Me.colCD_ZT.OptionsColumn.AllowEdit = False
        Me.colCD_ZT.OptionsColumn.AllowFocus = False
        '
        'colCD_NC
        '
        Me.colCD_NC.DisplayFormat.FormatString = "n2"
        Me.colCD_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_NC.FieldName = "CD_NC"
        Me.colCD_NC.Name = "colCD_NC"
        Me.colCD_NC.OptionsColumn.AllowEdit = False
        Me.colCD_NC.OptionsColumn.AllowFocus = False
        Me.colCD_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_NC.Visible = True
        Me.colCD_NC.VisibleIndex = 5
        Me.colCD_NC.Width = 86
        '
        'colCD_MARZAPOS
        '
        Me.colCD_MARZAPOS.DisplayFormat.FormatString = "n2"
        Me.colCD_MARZAPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MARZAPOS.FieldName = "CD_MARZAPOS"
        Me.colCD_MARZAPOS.Name = "colCD_MARZAPOS"
        Me.colCD_MARZAPOS.OptionsColumn.AllowEdit = False
        Me.colCD_MARZAPOS.OptionsColumn.AllowFocus = False
        Me.colCD_MARZAPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_MARZAPOS.Visible = True
        Me.colCD_MARZAPOS.VisibleIndex = 6
        Me.colCD_MARZAPOS.Width = 98
        '
        'colCD_CIJENABEZ
        '
        Me.colCD_CIJENABEZ.Caption = "cijenabez"
        Me.colCD_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENABEZ.FieldName = "CD_CIJENABEZ"
        Me.colCD_CIJENABEZ.Name = "colCD_CIJENABEZ"
        Me.colCD_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_CIJENABEZ.Visible = True
        Me.colCD_CIJENABEZ.VisibleIndex = 7
        Me.colCD_CIJENABEZ.Width = 86
        '
        'colCD_CIJENASA
        '
        Me.colCD_CIJENASA.Caption = "cijenasa"
        Me.colCD_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENASA.FieldName = "CD_CIJENASA"
        Me.colCD_CIJENASA.Name = "colCD_CIJENASA"
        Me.colCD_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_CIJENASA.Visible = True
        Me.colCD_CIJENASA.VisibleIndex = 8
        Me.colCD_CIJENASA.Width = 86
        '
        'colCD_TARIFA
        '
        Me.colCD_TARIFA.FieldName = "CD_TARIFA"
        Me.colCD_TARIFA.Name = "colCD_TARIFA"
        Me.colCD_TARIFA.OptionsColumn.AllowEdit = False
        Me.colCD_TARIFA.OptionsColumn.AllowFocus = False
        Me.colCD_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCD_DATUM
        '
        Me.colCD_DATUM.DisplayFormat.FormatString = "d"
        Me.colCD_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCD_DATUM.FieldName = "CD_DATUM"
        Me.colCD_DATUM.Name = "colCD_DATUM"
        Me.colCD_DATUM.OptionsColumn.AllowEdit = False
        Me.colCD_DATUM.OptionsColumn.AllowFocus = False
        Me.colCD_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_DATUM.Visible = True
        Me.colCD_DATUM.VisibleIndex = 9
        Me.colCD_DATUM.Width = 86
        '
        'colCD_EAN13
        '
        Me.colCD_EAN13.FieldName = "CD_EAN13"
        Me.colCD_EAN13.Name = "colCD_EAN13"
        Me.colCD_EAN13.OptionsColumn.AllowEdit = False
        Me.colCD_EAN13.OptionsColumn.AllowFocus = False
        Me.colCD_EAN13.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCD_MASABRUTO
        '
        Me.colCD_MASABRUTO.DisplayFormat.FormatString = "n2"
        Me.colCD_MASABRUTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MASABRUTO.FieldName = "CD_MASABRUTO"
        Me.colCD_MASABRUTO.Name = "colCD_MASABRUTO"
        Me.colCD_MASABRUTO.OptionsColumn.AllowEdit = False
        Me.colCD_MASABRUTO.OptionsColumn.AllowFocus = False
        Me.colCD_MASABRUTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colCD_MASANETO
        '
        Me.colCD_MASANETO.DisplayFormat.FormatString = "n2"
        Me.colCD_MASANETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MASANETO.FieldName = "CD_MASANETO"
        Me.colCD_MASANETO.Name = "colCD_MASANETO"
        Me.colCD_MASANETO.OptionsColumn.AllowEdit = False
        Me.colCD_MASANETO.OptionsColumn.AllowFocus = False
        Me.colCD_MASANETO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCD_ZAPREMINA
        '
        Me.colCD_ZAPREMINA.DisplayFormat.FormatString = "n2"
        Me.colCD_ZAPREMINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_ZAPREMINA.FieldName = "CD_ZAPREMINA"
        Me.colCD_ZAPREMINA.Name = "colCD_ZAPREMINA"
        Me.colCD_ZAPREMINA.OptionsColumn.AllowEdit = False
        Me.colCD_ZAPREMINA.OptionsColumn.AllowFocus = False
        Me.colCD_ZAPREMINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCD_PAKOVANJE
        '
        Me.colCD_PAKOVANJE.DisplayFormat.FormatString = "n2"
        Me.colCD_PAKOVANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_PAKOVANJE.FieldName = "CD_PAKOVANJE"
        Me.colCD_PAKOVANJE.Name = "colCD_PAKOVANJE"
        Me.colCD_PAKOVANJE.OptionsColumn.AllowEdit = False
        Me.colCD_PAKOVANJE.OptionsColumn.AllowFocus = False
        Me.colCD_PAKOVANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colCD_MARKA
        '
        Me.colCD_MARKA.FieldName = "CD_MARKA"
        Me.colCD_MARKA.Name = "colCD_MARKA"
        Me.colCD_MARKA.OptionsColumn.AllowEdit = False
        Me.colCD_MARKA.OptionsColumn.AllowFocus = False
        Me.colCD_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCD_BREND
        '
        Me.colCD_BREND.FieldName = "CD_BREND"
        Me.colCD_BREND.Name = "colCD_BREND"
        Me.colCD_BREND.OptionsColumn.AllowEdit = False
        Me.colCD_BREND.OptionsColumn.AllowFocus = False
        Me.colCD_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colCD_ORGBROJ
        '
        Me.colCD_ORGBROJ.FieldName = "CD_ORGBROJ"
        Me.colCD_ORGBROJ.Name = "colCD_ORGBROJ"
        Me.colCD_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colCD_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colCD_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(895, 58)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 17
        '
        'SlikaExcel
        '
        Me.SlikaExcel.Image = CType(resources.GetObject("SlikaExcel.Image"), System.Drawing.Image)
        Me.SlikaExcel.Location = New System.Drawing.Point(216, 217)
        Me.SlikaExcel.Name = "SlikaExcel"
        Me.SlikaExcel.Size = New System.Drawing.Size(567, 223)
        Me.SlikaExcel.TabIndex = 18
        Me.SlikaExcel.TabStop = False
        Me.SlikaExcel.Visible = False
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'gcImport
        '
        Me.gcImport.Controls.Add(Me.RadioGroup1)
        Me.gcImport.Controls.Add(Me.GLEDobav)
        Me.gcImport.Controls.Add(Me.lblDobavljac)
        Me.gcImport.Controls.Add(Me.btnPregled)
        Me.gcImport.Controls.Add(Me.btnOtkazImport)
        Me.gcImport.Controls.Add(Me.chkHeader)
        Me.gcImport.Controls.Add(Me.btnBrowse)
        Me.gcImport.Controls.Add(Me.txtDatoteka)
        Me.gcImport.Controls.Add(Me.lblOdabirDatoteke)
        Me.gcImport.Location = New System.Drawing.Point(200, 252)
        Me.gcImport.Name = "gcImport"
        Me.gcImport.Size = New System.Drawing.Size(375, 220)
        Me.gcImport.TabIndex = 19
        Me.gcImport.Text = "Import"
        Me.gcImport.Visible = False
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = CType(0S, Short)
        Me.RadioGroup1.Location = New System.Drawing.Point(16, 80)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "MS Excel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "dBase IV")})
        Me.RadioGroup1.Size = New System.Drawing.Size(317, 29)
        Me.RadioGroup1.TabIndex = 2
        '
        'GLEDobav
        '
        Me.GLEDobav.Location = New System.Drawing.Point(5, 156)
        Me.GLEDobav.Name = "GLEDobav"
        Me.GLEDobav.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLEDobav.Properties.PopupFormSize = New System.Drawing.Size(500, 0)
        Me.GLEDobav.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLEDobav.Size = New System.Drawing.Size(365, 20)
        Me.GLEDobav.TabIndex = 5
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Location = New System.Drawing.Point(5, 137)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 4
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'btnPregled
        '
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(258, 183)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(112, 32)
        Me.btnPregled.TabIndex = 6
        Me.btnPregled.Text = "pregled"
        '
        'btnOtkazImport
        '
        Me.btnOtkazImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazImport.Location = New System.Drawing.Point(5, 183)
        Me.btnOtkazImport.Name = "btnOtkazImport"
        Me.btnOtkazImport.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazImport.TabIndex = 7
        Me.btnOtkazImport.Text = "otaz"
        '
        'chkHeader
        '
        Me.chkHeader.EditValue = True
        Me.chkHeader.EnterMoveNextControl = True
        Me.chkHeader.Location = New System.Drawing.Point(49, 112)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Properties.Caption = "Excel ima header"
        Me.chkHeader.Size = New System.Drawing.Size(156, 19)
        Me.chkHeader.TabIndex = 3
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(339, 52)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 2
        Me.btnBrowse.TabStop = False
        Me.btnBrowse.Text = "..."
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(5, 53)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(328, 20)
        Me.txtDatoteka.TabIndex = 1
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(5, 34)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 0
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        '
        'CjenovniciDobavljaciForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.Controls.Add(Me.gcImport)
        Me.Controls.Add(Me.SlikaExcel)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("CjenovniciDobavljaciForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(830, 540)
        Me.Name = "CjenovniciDobavljaciForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenovniciDobavljaciForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlikaExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcImport.ResumeLayout(False)
        Me.gcImport.PerformLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLEDobav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCD_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_DOBAVLJAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDobavljac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_FC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_ZT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SlikaExcel As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gcImport As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkHeader As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOtkazImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPregled As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GLEDobav As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCD_MARZAPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_EAN13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_MASABRUTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_MASANETO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_ZAPREMINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_PAKOVANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_BREND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_ORGBROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
End Class
