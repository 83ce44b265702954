<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMVitrineForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMVitrineForm))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVIT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_SerBr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_Vrsta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_Tip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_Status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_Smjestaj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVIT_Napomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DIREKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblVIT_Smjestaj = New DevExpress.XtraEditors.LabelControl()
        Me.GLEPartneri = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MRUVIT_Status = New DevExpress.XtraEditors.MRUEdit()
        Me.lblVIT_Status = New DevExpress.XtraEditors.LabelControl()
        Me.lblVIT_Tip = New DevExpress.XtraEditors.LabelControl()
        Me.MRUVIT_Tip = New DevExpress.XtraEditors.MRUEdit()
        Me.lblVIT_Vrsta = New DevExpress.XtraEditors.LabelControl()
        Me.MRUVIT_Vrsta = New DevExpress.XtraEditors.MRUEdit()
        Me.lblVIT_Napomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.txtVIT_SerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblVIT_SerBr = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.GLEPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUVIT_Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUVIT_Tip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUVIT_Vrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVIT_SerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(690, 524)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(690, 486)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 4
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(690, 448)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(690, 410)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(690, 372)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "Novi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(722, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 32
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(789, 80)
        Me.lblTIP.TabIndex = 31
        Me.lblTIP.Text = "lblTIP"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 100)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(672, 456)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVIT_ID, Me.colPARTNER, Me.colVIT_SerBr, Me.colVIT_Vrsta, Me.colVIT_Tip, Me.colVIT_Status, Me.colVIT_Smjestaj, Me.colVIT_Napomena, Me.colP_KONTAKTOSOBA, Me.colP_TEL, Me.colP_MOB, Me.colP_EMAIL, Me.colP_DIREKTOR, Me.colP_NAPOMENA, Me.colP_UPOZORENJE, Me.colP_TIPPARTNERA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colVIT_ID
        '
        Me.colVIT_ID.Caption = "ID"
        Me.colVIT_ID.FieldName = "VIT_ID"
        Me.colVIT_ID.Name = "colVIT_ID"
        Me.colVIT_ID.OptionsColumn.AllowEdit = False
        Me.colVIT_ID.OptionsColumn.AllowFocus = False
        Me.colVIT_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPARTNER
        '
        Me.colPARTNER.Caption = "Partner#"
        Me.colPARTNER.FieldName = "P_NAZIV"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNER.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPARTNER.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PARTNER", "{0}")})
        Me.colPARTNER.Visible = True
        Me.colPARTNER.VisibleIndex = 0
        Me.colPARTNER.Width = 80
        '
        'colVIT_SerBr
        '
        Me.colVIT_SerBr.FieldName = "VIT_SerBr"
        Me.colVIT_SerBr.Name = "colVIT_SerBr"
        Me.colVIT_SerBr.OptionsColumn.AllowEdit = False
        Me.colVIT_SerBr.OptionsColumn.AllowFocus = False
        Me.colVIT_SerBr.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVIT_SerBr.Visible = True
        Me.colVIT_SerBr.VisibleIndex = 1
        '
        'colVIT_Vrsta
        '
        Me.colVIT_Vrsta.FieldName = "VIT_Vrsta"
        Me.colVIT_Vrsta.Name = "colVIT_Vrsta"
        Me.colVIT_Vrsta.OptionsColumn.AllowEdit = False
        Me.colVIT_Vrsta.OptionsColumn.AllowFocus = False
        Me.colVIT_Vrsta.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVIT_Vrsta.Visible = True
        Me.colVIT_Vrsta.VisibleIndex = 2
        '
        'colVIT_Tip
        '
        Me.colVIT_Tip.FieldName = "VIT_Tip"
        Me.colVIT_Tip.Name = "colVIT_Tip"
        Me.colVIT_Tip.OptionsColumn.AllowEdit = False
        Me.colVIT_Tip.OptionsColumn.AllowFocus = False
        Me.colVIT_Tip.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVIT_Tip.Visible = True
        Me.colVIT_Tip.VisibleIndex = 3
        '
        'colVIT_Status
        '
        Me.colVIT_Status.FieldName = "VIT_Status"
        Me.colVIT_Status.Name = "colVIT_Status"
        Me.colVIT_Status.OptionsColumn.AllowEdit = False
        Me.colVIT_Status.OptionsColumn.AllowFocus = False
        Me.colVIT_Status.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVIT_Status.Visible = True
        Me.colVIT_Status.VisibleIndex = 4
        '
        'colVIT_Smjestaj
        '
        Me.colVIT_Smjestaj.FieldName = "VIT_Smjestaj"
        Me.colVIT_Smjestaj.Name = "colVIT_Smjestaj"
        Me.colVIT_Smjestaj.OptionsColumn.AllowEdit = False
        Me.colVIT_Smjestaj.OptionsColumn.AllowFocus = False
        Me.colVIT_Smjestaj.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVIT_Napomena
        '
        Me.colVIT_Napomena.FieldName = "VIT_Napomena"
        Me.colVIT_Napomena.Name = "colVIT_Napomena"
        Me.colVIT_Napomena.OptionsColumn.AllowEdit = False
        Me.colVIT_Napomena.OptionsColumn.AllowFocus = False
        Me.colVIT_Napomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_KONTAKTOSOBA
        '
        Me.colP_KONTAKTOSOBA.Caption = "Kontakt"
        Me.colP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.Name = "colP_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.colP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_TEL
        '
        Me.colP_TEL.Caption = "Telefon"
        Me.colP_TEL.FieldName = "P_TEL"
        Me.colP_TEL.Name = "colP_TEL"
        Me.colP_TEL.OptionsColumn.AllowEdit = False
        Me.colP_TEL.OptionsColumn.AllowFocus = False
        Me.colP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_MOB
        '
        Me.colP_MOB.Caption = "Mobitel"
        Me.colP_MOB.FieldName = "P_MOB"
        Me.colP_MOB.Name = "colP_MOB"
        Me.colP_MOB.OptionsColumn.AllowEdit = False
        Me.colP_MOB.OptionsColumn.AllowFocus = False
        Me.colP_MOB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_EMAIL
        '
        Me.colP_EMAIL.Caption = "e-Mail"
        Me.colP_EMAIL.FieldName = "P_EMAIL"
        Me.colP_EMAIL.Name = "colP_EMAIL"
        Me.colP_EMAIL.OptionsColumn.AllowEdit = False
        Me.colP_EMAIL.OptionsColumn.AllowFocus = False
        Me.colP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_DIREKTOR
        '
        Me.colP_DIREKTOR.Caption = "Direktor"
        Me.colP_DIREKTOR.FieldName = "P_DIREKTOR"
        Me.colP_DIREKTOR.Name = "colP_DIREKTOR"
        Me.colP_DIREKTOR.OptionsColumn.AllowEdit = False
        Me.colP_DIREKTOR.OptionsColumn.AllowFocus = False
        Me.colP_DIREKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_NAPOMENA
        '
        Me.colP_NAPOMENA.Caption = "Par.Napomena "
        Me.colP_NAPOMENA.FieldName = "P_NAPOMENA"
        Me.colP_NAPOMENA.Name = "colP_NAPOMENA"
        Me.colP_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colP_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colP_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_UPOZORENJE
        '
        Me.colP_UPOZORENJE.Caption = "Upozorenje"
        Me.colP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.colP_UPOZORENJE.Name = "colP_UPOZORENJE"
        Me.colP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.colP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.colP_UPOZORENJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.Caption = "Tip Partnera"
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(763, 98)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 4
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(709, 135)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(672, 456)
        Me.xTC.TabIndex = 7
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblVIT_Smjestaj)
        Me.xTP1.Controls.Add(Me.GLEPartneri)
        Me.xTP1.Controls.Add(Me.MRUVIT_Status)
        Me.xTP1.Controls.Add(Me.lblVIT_Status)
        Me.xTP1.Controls.Add(Me.lblVIT_Tip)
        Me.xTP1.Controls.Add(Me.MRUVIT_Tip)
        Me.xTP1.Controls.Add(Me.lblVIT_Vrsta)
        Me.xTP1.Controls.Add(Me.MRUVIT_Vrsta)
        Me.xTP1.Controls.Add(Me.lblVIT_Napomena)
        Me.xTP1.Controls.Add(Me.txtNapomena)
        Me.xTP1.Controls.Add(Me.txtVIT_SerBr)
        Me.xTP1.Controls.Add(Me.lblVIT_SerBr)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(670, 431)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblVIT_Smjestaj
        '
        Me.lblVIT_Smjestaj.Location = New System.Drawing.Point(33, 198)
        Me.lblVIT_Smjestaj.Name = "lblVIT_Smjestaj"
        Me.lblVIT_Smjestaj.Size = New System.Drawing.Size(63, 13)
        Me.lblVIT_Smjestaj.TabIndex = 33
        Me.lblVIT_Smjestaj.Text = "VIT_Smjestaj"
        '
        'GLEPartneri
        '
        Me.GLEPartneri.EnterMoveNextControl = True
        Me.GLEPartneri.Location = New System.Drawing.Point(32, 217)
        Me.GLEPartneri.Name = "GLEPartneri"
        Me.GLEPartneri.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLEPartneri.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLEPartneri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLEPartneri.Properties.NullText = ""
        Me.GLEPartneri.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLEPartneri.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLEPartneri.Size = New System.Drawing.Size(271, 20)
        Me.GLEPartneri.TabIndex = 4
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Šifra"
        Me.GridColumn1.FieldName = "Sifra"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "Naziv"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Grad"
        Me.GridColumn3.FieldName = "Grad"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'MRUVIT_Status
        '
        Me.MRUVIT_Status.EditValue = ""
        Me.MRUVIT_Status.EnterMoveNextControl = True
        Me.MRUVIT_Status.Location = New System.Drawing.Point(32, 172)
        Me.MRUVIT_Status.Name = "MRUVIT_Status"
        Me.MRUVIT_Status.Properties.AllowRemoveMRUItems = False
        Me.MRUVIT_Status.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRUVIT_Status.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRUVIT_Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUVIT_Status.Properties.MaxLength = 50
        Me.MRUVIT_Status.Size = New System.Drawing.Size(271, 20)
        Me.MRUVIT_Status.TabIndex = 3
        '
        'lblVIT_Status
        '
        Me.lblVIT_Status.Location = New System.Drawing.Point(33, 153)
        Me.lblVIT_Status.Name = "lblVIT_Status"
        Me.lblVIT_Status.Size = New System.Drawing.Size(63, 13)
        Me.lblVIT_Status.TabIndex = 30
        Me.lblVIT_Status.Text = "lblVIT_Status"
        '
        'lblVIT_Tip
        '
        Me.lblVIT_Tip.Location = New System.Drawing.Point(33, 108)
        Me.lblVIT_Tip.Name = "lblVIT_Tip"
        Me.lblVIT_Tip.Size = New System.Drawing.Size(46, 13)
        Me.lblVIT_Tip.TabIndex = 29
        Me.lblVIT_Tip.Text = "lblVIT_Tip"
        '
        'MRUVIT_Tip
        '
        Me.MRUVIT_Tip.EditValue = ""
        Me.MRUVIT_Tip.EnterMoveNextControl = True
        Me.MRUVIT_Tip.Location = New System.Drawing.Point(32, 127)
        Me.MRUVIT_Tip.Name = "MRUVIT_Tip"
        Me.MRUVIT_Tip.Properties.AllowRemoveMRUItems = False
        Me.MRUVIT_Tip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRUVIT_Tip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRUVIT_Tip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUVIT_Tip.Properties.MaxLength = 50
        Me.MRUVIT_Tip.Size = New System.Drawing.Size(271, 20)
        Me.MRUVIT_Tip.TabIndex = 2
        '
        'lblVIT_Vrsta
        '
        Me.lblVIT_Vrsta.Location = New System.Drawing.Point(33, 63)
        Me.lblVIT_Vrsta.Name = "lblVIT_Vrsta"
        Me.lblVIT_Vrsta.Size = New System.Drawing.Size(57, 13)
        Me.lblVIT_Vrsta.TabIndex = 27
        Me.lblVIT_Vrsta.Text = "lblVIT_Vrsta"
        '
        'MRUVIT_Vrsta
        '
        Me.MRUVIT_Vrsta.EditValue = ""
        Me.MRUVIT_Vrsta.EnterMoveNextControl = True
        Me.MRUVIT_Vrsta.Location = New System.Drawing.Point(33, 82)
        Me.MRUVIT_Vrsta.Name = "MRUVIT_Vrsta"
        Me.MRUVIT_Vrsta.Properties.AllowRemoveMRUItems = False
        Me.MRUVIT_Vrsta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRUVIT_Vrsta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRUVIT_Vrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUVIT_Vrsta.Properties.MaxLength = 50
        Me.MRUVIT_Vrsta.Size = New System.Drawing.Size(271, 20)
        Me.MRUVIT_Vrsta.TabIndex = 1
        '
        'lblVIT_Napomena
        '
        Me.lblVIT_Napomena.Location = New System.Drawing.Point(32, 243)
        Me.lblVIT_Napomena.Name = "lblVIT_Napomena"
        Me.lblVIT_Napomena.Size = New System.Drawing.Size(83, 13)
        Me.lblVIT_Napomena.TabIndex = 25
        Me.lblVIT_Napomena.Text = "lblVIT_Napomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(32, 262)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 1000
        Me.txtNapomena.Size = New System.Drawing.Size(272, 166)
        Me.txtNapomena.TabIndex = 5
        '
        'txtVIT_SerBr
        '
        Me.txtVIT_SerBr.EditValue = ""
        Me.txtVIT_SerBr.EnterMoveNextControl = True
        Me.txtVIT_SerBr.Location = New System.Drawing.Point(32, 37)
        Me.txtVIT_SerBr.Name = "txtVIT_SerBr"
        Me.txtVIT_SerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVIT_SerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVIT_SerBr.Properties.MaxLength = 50
        Me.txtVIT_SerBr.Size = New System.Drawing.Size(271, 20)
        Me.txtVIT_SerBr.TabIndex = 0
        '
        'lblVIT_SerBr
        '
        Me.lblVIT_SerBr.Location = New System.Drawing.Point(32, 18)
        Me.lblVIT_SerBr.Name = "lblVIT_SerBr"
        Me.lblVIT_SerBr.Size = New System.Drawing.Size(58, 13)
        Me.lblVIT_SerBr.TabIndex = 2
        Me.lblVIT_SerBr.Text = "lblVIT_SerBr"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Nacini placanja"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent})
        '
        'PrintableComponent
        '
        Me.PrintableComponent.Component = Me.GControl
        Me.PrintableComponent.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent.PrintingSystemBase = Me.PrintGControl
        '
        'CRMVitrineForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(798, 568)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.IconOptions.Image = CType(resources.GetObject("CRMVitrineForm.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 520)
        Me.Name = "CRMVitrineForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMVitrineForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.GLEPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRUVIT_Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRUVIT_Tip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRUVIT_Vrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVIT_SerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVIT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_SerBr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_Vrsta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_Tip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_Status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_Smjestaj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVIT_Napomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_KONTAKTOSOBA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_MOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_EMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_DIREKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_UPOZORENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtVIT_SerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVIT_SerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblVIT_Napomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MRUVIT_Vrsta As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents MRUVIT_Status As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents lblVIT_Status As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVIT_Tip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MRUVIT_Tip As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents lblVIT_Vrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVIT_Smjestaj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GLEPartneri As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent As DevExpress.XtraPrinting.PrintableComponentLink
End Class
