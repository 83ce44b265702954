<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenovnikLabeleForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenovnikLabeleForm))
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKC_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBARKODOVI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPrint = New DevExpress.XtraGrid.GridControl()
        Me.GVPrint = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.copSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.copNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.copCijena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.copKol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.copPLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.copCijenaDruga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCSV = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSamoSaStanjem = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoSaStanjem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 458)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 10
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.ImageOptions.Image = CType(resources.GetObject("btnPrintaj.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintaj.Location = New System.Drawing.Point(836, 458)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(541, 440)
        Me.GControl.TabIndex = 16
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKC_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colSKC_CIJENABEZ, Me.colSKC_CIJENASA, Me.colGRUPA, Me.colProizvodjac, Me.colART_MARKA, Me.colART_RANG, Me.colART_ZAMJENSKI, Me.colPLU, Me.colBARKODOVI, Me.colSKC_OPIS})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.Default
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKC_SIFRA
        '
        Me.colSKC_SIFRA.Caption = "sifra"
        Me.colSKC_SIFRA.FieldName = "SKC_SIFRA"
        Me.colSKC_SIFRA.Name = "colSKC_SIFRA"
        Me.colSKC_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSKC_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSKC_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_SIFRA.Visible = True
        Me.colSKC_SIFRA.VisibleIndex = 0
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "katbr"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "jm"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.Caption = "cijenabez"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 3
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.Caption = "cijenasa"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 4
        '
        'colGRUPA
        '
        Me.colGRUPA.Caption = "grupa"
        Me.colGRUPA.FieldName = "Grupa"
        Me.colGRUPA.Name = "colGRUPA"
        Me.colGRUPA.OptionsColumn.AllowEdit = False
        Me.colGRUPA.OptionsColumn.AllowFocus = False
        Me.colGRUPA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGRUPA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colProizvodjac
        '
        Me.colProizvodjac.Caption = "proizv"
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        Me.colART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.Caption = "zamjenski"
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 5
        '
        'colPLU
        '
        Me.colPLU.FieldName = "PLU"
        Me.colPLU.Name = "colPLU"
        Me.colPLU.OptionsColumn.AllowEdit = False
        Me.colPLU.OptionsColumn.AllowFocus = False
        Me.colPLU.OptionsColumn.ShowInCustomizationForm = False
        '
        'colBARKODOVI
        '
        Me.colBARKODOVI.Caption = "barkodovi"
        Me.colBARKODOVI.FieldName = "BARKODOVI"
        Me.colBARKODOVI.Name = "colBARKODOVI"
        Me.colBARKODOVI.OptionsColumn.AllowEdit = False
        Me.colBARKODOVI.OptionsColumn.AllowFocus = False
        Me.colBARKODOVI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_OPIS
        '
        Me.colSKC_OPIS.Caption = "lokacija"
        Me.colSKC_OPIS.FieldName = "SKC_OPIS"
        Me.colSKC_OPIS.Name = "colSKC_OPIS"
        Me.colSKC_OPIS.OptionsColumn.AllowEdit = False
        Me.colSKC_OPIS.OptionsColumn.AllowFocus = False
        Me.colSKC_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'GCPrint
        '
        Me.GCPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPrint.Location = New System.Drawing.Point(613, 12)
        Me.GCPrint.MainView = Me.GVPrint
        Me.GCPrint.Name = "GCPrint"
        Me.GCPrint.Size = New System.Drawing.Size(319, 440)
        Me.GCPrint.TabIndex = 17
        Me.GCPrint.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPrint})
        '
        'GVPrint
        '
        Me.GVPrint.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.copSifra, Me.copNaziv, Me.copCijena, Me.copKol, Me.copPLU, Me.copCijenaDruga})
        Me.GVPrint.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.Default
        Me.GVPrint.GridControl = Me.GCPrint
        Me.GVPrint.Name = "GVPrint"
        Me.GVPrint.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPrint.OptionsLayout.StoreAllOptions = True
        Me.GVPrint.OptionsLayout.StoreAppearance = True
        Me.GVPrint.OptionsNavigation.UseTabKey = False
        Me.GVPrint.OptionsView.ShowAutoFilterRow = True
        Me.GVPrint.OptionsView.ShowGroupPanel = False
        Me.GVPrint.OptionsView.ShowIndicator = False
        '
        'copSifra
        '
        Me.copSifra.Caption = "sifra"
        Me.copSifra.FieldName = "SKC_SIFRA"
        Me.copSifra.Name = "copSifra"
        Me.copSifra.OptionsColumn.AllowEdit = False
        Me.copSifra.OptionsColumn.AllowFocus = False
        Me.copSifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.copSifra.Visible = True
        Me.copSifra.VisibleIndex = 0
        '
        'copNaziv
        '
        Me.copNaziv.Caption = "naziv"
        Me.copNaziv.FieldName = "ART_NAZIV"
        Me.copNaziv.Name = "copNaziv"
        Me.copNaziv.OptionsColumn.AllowEdit = False
        Me.copNaziv.OptionsColumn.AllowFocus = False
        Me.copNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.copNaziv.Visible = True
        Me.copNaziv.VisibleIndex = 1
        '
        'copCijena
        '
        Me.copCijena.Caption = "cijenabez"
        Me.copCijena.DisplayFormat.FormatString = "n2"
        Me.copCijena.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.copCijena.FieldName = "SKC_CIJENA"
        Me.copCijena.Name = "copCijena"
        Me.copCijena.OptionsColumn.AllowEdit = False
        Me.copCijena.OptionsColumn.AllowFocus = False
        Me.copCijena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.copCijena.Visible = True
        Me.copCijena.VisibleIndex = 2
        '
        'copKol
        '
        Me.copKol.AppearanceCell.Options.UseTextOptions = True
        Me.copKol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.copKol.AppearanceHeader.Options.UseTextOptions = True
        Me.copKol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.copKol.Caption = "kol"
        Me.copKol.DisplayFormat.FormatString = "n0"
        Me.copKol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.copKol.FieldName = "KOL"
        Me.copKol.Name = "copKol"
        Me.copKol.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.copKol.Visible = True
        Me.copKol.VisibleIndex = 3
        '
        'copPLU
        '
        Me.copPLU.FieldName = "PLU"
        Me.copPLU.Name = "copPLU"
        Me.copPLU.OptionsColumn.AllowEdit = False
        Me.copPLU.OptionsColumn.AllowFocus = False
        Me.copPLU.OptionsColumn.ShowInCustomizationForm = False
        '
        'copCijenaDruga
        '
        Me.copCijenaDruga.DisplayFormat.FormatString = "n2"
        Me.copCijenaDruga.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.copCijenaDruga.FieldName = "SKC_CIJENADRUGA"
        Me.copCijenaDruga.Name = "copCijenaDruga"
        Me.copCijenaDruga.OptionsColumn.AllowEdit = False
        Me.copCijenaDruga.OptionsColumn.AllowFocus = False
        Me.copCijenaDruga.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseTextOptions = True
        Me.btnAdd.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Location = New System.Drawing.Point(566, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(32, 32)
        Me.btnAdd.TabIndex = 18
        Me.btnAdd.Text = ">"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.Appearance.Options.UseTextOptions = True
        Me.btnRemove.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnRemove.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemove.Location = New System.Drawing.Point(566, 50)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(32, 32)
        Me.btnRemove.TabIndex = 19
        Me.btnRemove.Text = "<"
        '
        'btnAll
        '
        Me.btnAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAll.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnAll.Appearance.Options.UseFont = True
        Me.btnAll.Appearance.Options.UseTextOptions = True
        Me.btnAll.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnAll.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAll.Location = New System.Drawing.Point(559, 420)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(48, 32)
        Me.btnAll.TabIndex = 20
        Me.btnAll.Text = ">>"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(114, 458)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 21
        Me.btnExport.Text = "Export XML"
        '
        'btnCSV
        '
        Me.btnCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV.Location = New System.Drawing.Point(216, 458)
        Me.btnCSV.Name = "btnCSV"
        Me.btnCSV.Size = New System.Drawing.Size(96, 32)
        Me.btnCSV.TabIndex = 22
        Me.btnCSV.Text = "Export CSV"
        '
        'chkSamoSaStanjem
        '
        Me.chkSamoSaStanjem.Location = New System.Drawing.Point(337, 458)
        Me.chkSamoSaStanjem.Name = "chkSamoSaStanjem"
        Me.chkSamoSaStanjem.Properties.Caption = "chkSamoSaStanjem"
        Me.chkSamoSaStanjem.Size = New System.Drawing.Size(216, 19)
        Me.chkSamoSaStanjem.TabIndex = 23
        '
        'CjenovnikLabeleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(944, 502)
        Me.Controls.Add(Me.chkSamoSaStanjem)
        Me.Controls.Add(Me.btnCSV)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.GCPrint)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.IconOptions.Icon = CType(resources.GetObject("CjenovnikLabeleForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(946, 534)
        Me.Name = "CjenovnikLabeleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenovnikLabeleForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoSaStanjem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPrint As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPrint As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents copSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents copNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents copCijena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents copKol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents copPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSamoSaStanjem As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents copCijenaDruga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBARKODOVI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_OPIS As DevExpress.XtraGrid.Columns.GridColumn
End Class
