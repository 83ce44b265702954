<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PutniVozilaTeretniForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PutniVozilaTeretniForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnPrintajNalog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrintaj = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPV_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZAC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_PUTNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_PUTNIK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_RELACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_VOZILO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_SJEDISTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_NOSIVOST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_UKUPNAMASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPV_REGISTRACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutStavke = New DevExpress.XtraLayout.LayoutControl()
        Me.txtPV_UKUPNAMASA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_DATUM = New DevExpress.XtraEditors.DateEdit()
        Me.txtPV_BROJ = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_NOSIVOST = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_VOZAC = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_PUTNIK2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_RELACIJA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_VOZAC2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_VOZILO = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_REGISTRACIJA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_SJEDISTA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPV_PUTNIK = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblPV_UKUPNAMASA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_DATUM = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_BROJ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_NOSIVOST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_VOZAC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_PUTNIK2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_RELACIJA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_VOZAC2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_VOZILO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_REGISTRACIJA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_SJEDISTA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPV_PUTNIK = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutStavke.SuspendLayout()
        CType(Me.txtPV_UKUPNAMASA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_DATUM.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_DATUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_BROJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_NOSIVOST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_PUTNIK2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_RELACIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZAC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_VOZILO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_REGISTRACIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_SJEDISTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPV_PUTNIK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_UKUPNAMASA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_DATUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_BROJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_NOSIVOST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_VOZAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_PUTNIK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_RELACIJA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_VOZAC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_VOZILO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_REGISTRACIJA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_SJEDISTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPV_PUTNIK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 5
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 562)
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrintajNalog})
        Me.BarManager1.MaxItemId = 16
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 562)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 562)
        '
        'btnPrintajNalog
        '
        Me.btnPrintajNalog.Caption = "PrintajPutniNalog"
        Me.btnPrintajNalog.Id = 14
        Me.btnPrintajNalog.Name = "btnPrintajNalog"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.DropDownControl = Me.PopupPrintaj
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 479)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrintaj, Me.PopupPrintaj)
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 33)
        Me.btnPrintaj.TabIndex = 29
        Me.btnPrintaj.Text = "Printaj"
        '
        'PopupPrintaj
        '
        Me.PopupPrintaj.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajNalog)})
        Me.PopupPrintaj.Manager = Me.BarManager1
        Me.PopupPrintaj.Name = "PopupPrintaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 33)
        Me.btnIzlaz.TabIndex = 26
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 441)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 33)
        Me.btnBrisi.TabIndex = 24
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 403)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 33)
        Me.btnIzmjeni.TabIndex = 23
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 365)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 33)
        Me.btnNovi.TabIndex = 22
        Me.btnNovi.Text = "Novi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 95)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 27
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPV_GODINA, Me.colPV_BROJ, Me.colPV_DATUM, Me.colPV_VOZAC, Me.colPV_VOZAC2, Me.colPV_PUTNIK, Me.colPV_PUTNIK2, Me.colPV_RELACIJA, Me.colPV_VOZILO, Me.colPV_SJEDISTA, Me.colPV_NOSIVOST, Me.colPV_UKUPNAMASA, Me.colPV_REGISTRACIJA, Me.coldatum_vrijeme})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colPV_GODINA
        '
        Me.colPV_GODINA.FieldName = "PV_GODINA"
        Me.colPV_GODINA.Name = "colPV_GODINA"
        Me.colPV_GODINA.OptionsColumn.AllowEdit = False
        Me.colPV_GODINA.OptionsColumn.AllowFocus = False
        Me.colPV_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPV_GODINA.Visible = True
        Me.colPV_GODINA.VisibleIndex = 0
        '
        'colPV_BROJ
        '
        Me.colPV_BROJ.FieldName = "PV_BROJ"
        Me.colPV_BROJ.Name = "colPV_BROJ"
        Me.colPV_BROJ.OptionsColumn.AllowEdit = False
        Me.colPV_BROJ.OptionsColumn.AllowFocus = False
        Me.colPV_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPV_BROJ.Visible = True
        Me.colPV_BROJ.VisibleIndex = 1
        '
        'colPV_DATUM
        '
        Me.colPV_DATUM.FieldName = "PV_DATUM"
        Me.colPV_DATUM.Name = "colPV_DATUM"
        Me.colPV_DATUM.OptionsColumn.AllowEdit = False
        Me.colPV_DATUM.OptionsColumn.AllowFocus = False
        Me.colPV_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPV_DATUM.Visible = True
        Me.colPV_DATUM.VisibleIndex = 2
        '
        'colPV_VOZAC
        '
        Me.colPV_VOZAC.FieldName = "PV_VOZAC"
        Me.colPV_VOZAC.Name = "colPV_VOZAC"
        Me.colPV_VOZAC.OptionsColumn.AllowEdit = False
        Me.colPV_VOZAC.OptionsColumn.AllowFocus = False
        Me.colPV_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPV_VOZAC.Visible = True
        Me.colPV_VOZAC.VisibleIndex = 3
        '
        'colPV_VOZAC2
        '
        Me.colPV_VOZAC2.FieldName = "PV_VOZAC2"
        Me.colPV_VOZAC2.Name = "colPV_VOZAC2"
        Me.colPV_VOZAC2.OptionsColumn.AllowEdit = False
        Me.colPV_VOZAC2.OptionsColumn.AllowFocus = False
        Me.colPV_VOZAC2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_PUTNIK
        '
        Me.colPV_PUTNIK.FieldName = "PV_PUTNIK"
        Me.colPV_PUTNIK.Name = "colPV_PUTNIK"
        Me.colPV_PUTNIK.OptionsColumn.AllowEdit = False
        Me.colPV_PUTNIK.OptionsColumn.AllowFocus = False
        Me.colPV_PUTNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_PUTNIK2
        '
        Me.colPV_PUTNIK2.FieldName = "PV_PUTNIK2"
        Me.colPV_PUTNIK2.Name = "colPV_PUTNIK2"
        Me.colPV_PUTNIK2.OptionsColumn.AllowEdit = False
        Me.colPV_PUTNIK2.OptionsColumn.AllowFocus = False
        Me.colPV_PUTNIK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_RELACIJA
        '
        Me.colPV_RELACIJA.FieldName = "PV_RELACIJA"
        Me.colPV_RELACIJA.Name = "colPV_RELACIJA"
        Me.colPV_RELACIJA.OptionsColumn.AllowEdit = False
        Me.colPV_RELACIJA.OptionsColumn.AllowFocus = False
        Me.colPV_RELACIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_VOZILO
        '
        Me.colPV_VOZILO.FieldName = "PV_VOZILO"
        Me.colPV_VOZILO.Name = "colPV_VOZILO"
        Me.colPV_VOZILO.OptionsColumn.AllowEdit = False
        Me.colPV_VOZILO.OptionsColumn.AllowFocus = False
        Me.colPV_VOZILO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_SJEDISTA
        '
        Me.colPV_SJEDISTA.FieldName = "PV_SJEDISTA"
        Me.colPV_SJEDISTA.Name = "colPV_SJEDISTA"
        Me.colPV_SJEDISTA.OptionsColumn.AllowEdit = False
        Me.colPV_SJEDISTA.OptionsColumn.AllowFocus = False
        Me.colPV_SJEDISTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_NOSIVOST
        '
        Me.colPV_NOSIVOST.FieldName = "PV_NOSIVOST"
        Me.colPV_NOSIVOST.Name = "colPV_NOSIVOST"
        Me.colPV_NOSIVOST.OptionsColumn.AllowEdit = False
        Me.colPV_NOSIVOST.OptionsColumn.AllowFocus = False
        Me.colPV_NOSIVOST.OptionsColumn.ShowInCustomizationForm = False
        Me.colPV_NOSIVOST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_UKUPNAMASA
        '
        Me.colPV_UKUPNAMASA.FieldName = "PV_UKUPNAMASA"
        Me.colPV_UKUPNAMASA.Name = "colPV_UKUPNAMASA"
        Me.colPV_UKUPNAMASA.OptionsColumn.AllowEdit = False
        Me.colPV_UKUPNAMASA.OptionsColumn.AllowFocus = False
        Me.colPV_UKUPNAMASA.OptionsColumn.ShowInCustomizationForm = False
        Me.colPV_UKUPNAMASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPV_REGISTRACIJA
        '
        Me.colPV_REGISTRACIJA.FieldName = "PV_REGISTRACIJA"
        Me.colPV_REGISTRACIJA.Name = "colPV_REGISTRACIJA"
        Me.colPV_REGISTRACIJA.OptionsColumn.AllowEdit = False
        Me.colPV_REGISTRACIJA.OptionsColumn.AllowFocus = False
        Me.colPV_REGISTRACIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "datum_vrijeme"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(20, 86)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 28
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.LayoutStavke)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'LayoutStavke
        '
        Me.LayoutStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavke.Controls.Add(Me.txtPV_UKUPNAMASA)
        Me.LayoutStavke.Controls.Add(Me.txtPV_DATUM)
        Me.LayoutStavke.Controls.Add(Me.txtPV_BROJ)
        Me.LayoutStavke.Controls.Add(Me.txtPV_NOSIVOST)
        Me.LayoutStavke.Controls.Add(Me.txtPV_VOZAC)
        Me.LayoutStavke.Controls.Add(Me.txtPV_PUTNIK2)
        Me.LayoutStavke.Controls.Add(Me.txtPV_RELACIJA)
        Me.LayoutStavke.Controls.Add(Me.txtPV_VOZAC2)
        Me.LayoutStavke.Controls.Add(Me.txtPV_VOZILO)
        Me.LayoutStavke.Controls.Add(Me.txtPV_REGISTRACIJA)
        Me.LayoutStavke.Controls.Add(Me.txtPV_SJEDISTA)
        Me.LayoutStavke.Controls.Add(Me.txtPV_PUTNIK)
        Me.LayoutStavke.Location = New System.Drawing.Point(8, 8)
        Me.LayoutStavke.Name = "LayoutStavke"
        Me.LayoutStavke.Root = Me.LayoutControlGroup1
        Me.LayoutStavke.Size = New System.Drawing.Size(630, 410)
        Me.LayoutStavke.TabIndex = 24
        '
        'txtPV_UKUPNAMASA
        '
        Me.txtPV_UKUPNAMASA.EditValue = ""
        Me.txtPV_UKUPNAMASA.Enabled = False
        Me.txtPV_UKUPNAMASA.EnterMoveNextControl = True
        Me.txtPV_UKUPNAMASA.Location = New System.Drawing.Point(299, 348)
        Me.txtPV_UKUPNAMASA.Name = "txtPV_UKUPNAMASA"
        Me.txtPV_UKUPNAMASA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPV_UKUPNAMASA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPV_UKUPNAMASA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_UKUPNAMASA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_UKUPNAMASA.Properties.MaxLength = 50
        Me.txtPV_UKUPNAMASA.Size = New System.Drawing.Size(319, 20)
        Me.txtPV_UKUPNAMASA.StyleController = Me.LayoutStavke
        Me.txtPV_UKUPNAMASA.TabIndex = 22
        Me.txtPV_UKUPNAMASA.TabStop = False
        '
        'txtPV_DATUM
        '
        Me.txtPV_DATUM.EditValue = Nothing
        Me.txtPV_DATUM.Location = New System.Drawing.Point(299, 28)
        Me.txtPV_DATUM.Name = "txtPV_DATUM"
        Me.txtPV_DATUM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_DATUM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_DATUM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPV_DATUM.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPV_DATUM.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPV_DATUM.Properties.Mask.EditMask = ""
        Me.txtPV_DATUM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtPV_DATUM.Properties.MaxLength = 13
        Me.txtPV_DATUM.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.txtPV_DATUM.Properties.NullDate = New Date(1939, 7, 7, 16, 48, 36, 0)
        Me.txtPV_DATUM.Size = New System.Drawing.Size(319, 20)
        Me.txtPV_DATUM.StyleController = Me.LayoutStavke
        Me.txtPV_DATUM.TabIndex = 2
        '
        'txtPV_BROJ
        '
        Me.txtPV_BROJ.EditValue = ""
        Me.txtPV_BROJ.EnterMoveNextControl = True
        Me.txtPV_BROJ.Location = New System.Drawing.Point(12, 28)
        Me.txtPV_BROJ.Name = "txtPV_BROJ"
        Me.txtPV_BROJ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_BROJ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_BROJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPV_BROJ.Properties.MaxLength = 13
        Me.txtPV_BROJ.Size = New System.Drawing.Size(283, 20)
        Me.txtPV_BROJ.StyleController = Me.LayoutStavke
        Me.txtPV_BROJ.TabIndex = 1
        '
        'txtPV_NOSIVOST
        '
        Me.txtPV_NOSIVOST.EditValue = ""
        Me.txtPV_NOSIVOST.EnterMoveNextControl = True
        Me.txtPV_NOSIVOST.Location = New System.Drawing.Point(299, 308)
        Me.txtPV_NOSIVOST.Name = "txtPV_NOSIVOST"
        Me.txtPV_NOSIVOST.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPV_NOSIVOST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPV_NOSIVOST.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_NOSIVOST.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_NOSIVOST.Properties.MaxLength = 50
        Me.txtPV_NOSIVOST.Size = New System.Drawing.Size(319, 20)
        Me.txtPV_NOSIVOST.StyleController = Me.LayoutStavke
        Me.txtPV_NOSIVOST.TabIndex = 10
        '
        'txtPV_VOZAC
        '
        Me.txtPV_VOZAC.EditValue = ""
        Me.txtPV_VOZAC.EnterMoveNextControl = True
        Me.txtPV_VOZAC.Location = New System.Drawing.Point(12, 68)
        Me.txtPV_VOZAC.Name = "txtPV_VOZAC"
        Me.txtPV_VOZAC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_VOZAC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_VOZAC.Properties.MaxLength = 100
        Me.txtPV_VOZAC.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_VOZAC.StyleController = Me.LayoutStavke
        Me.txtPV_VOZAC.TabIndex = 3
        '
        'txtPV_PUTNIK2
        '
        Me.txtPV_PUTNIK2.EditValue = ""
        Me.txtPV_PUTNIK2.EnterMoveNextControl = True
        Me.txtPV_PUTNIK2.Location = New System.Drawing.Point(12, 188)
        Me.txtPV_PUTNIK2.Name = "txtPV_PUTNIK2"
        Me.txtPV_PUTNIK2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_PUTNIK2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_PUTNIK2.Properties.MaxLength = 100
        Me.txtPV_PUTNIK2.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_PUTNIK2.StyleController = Me.LayoutStavke
        Me.txtPV_PUTNIK2.TabIndex = 6
        '
        'txtPV_RELACIJA
        '
        Me.txtPV_RELACIJA.EditValue = ""
        Me.txtPV_RELACIJA.EnterMoveNextControl = True
        Me.txtPV_RELACIJA.Location = New System.Drawing.Point(12, 228)
        Me.txtPV_RELACIJA.Name = "txtPV_RELACIJA"
        Me.txtPV_RELACIJA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_RELACIJA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_RELACIJA.Properties.MaxLength = 50
        Me.txtPV_RELACIJA.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_RELACIJA.StyleController = Me.LayoutStavke
        Me.txtPV_RELACIJA.TabIndex = 7
        '
        'txtPV_VOZAC2
        '
        Me.txtPV_VOZAC2.EditValue = ""
        Me.txtPV_VOZAC2.EnterMoveNextControl = True
        Me.txtPV_VOZAC2.Location = New System.Drawing.Point(12, 108)
        Me.txtPV_VOZAC2.Name = "txtPV_VOZAC2"
        Me.txtPV_VOZAC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_VOZAC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_VOZAC2.Properties.MaxLength = 100
        Me.txtPV_VOZAC2.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_VOZAC2.StyleController = Me.LayoutStavke
        Me.txtPV_VOZAC2.TabIndex = 4
        '
        'txtPV_VOZILO
        '
        Me.txtPV_VOZILO.EditValue = ""
        Me.txtPV_VOZILO.EnterMoveNextControl = True
        Me.txtPV_VOZILO.Location = New System.Drawing.Point(12, 268)
        Me.txtPV_VOZILO.Name = "txtPV_VOZILO"
        Me.txtPV_VOZILO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_VOZILO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_VOZILO.Properties.MaxLength = 50
        Me.txtPV_VOZILO.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_VOZILO.StyleController = Me.LayoutStavke
        Me.txtPV_VOZILO.TabIndex = 8
        '
        'txtPV_REGISTRACIJA
        '
        Me.txtPV_REGISTRACIJA.EditValue = ""
        Me.txtPV_REGISTRACIJA.EnterMoveNextControl = True
        Me.txtPV_REGISTRACIJA.Location = New System.Drawing.Point(12, 348)
        Me.txtPV_REGISTRACIJA.Name = "txtPV_REGISTRACIJA"
        Me.txtPV_REGISTRACIJA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_REGISTRACIJA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_REGISTRACIJA.Properties.MaxLength = 50
        Me.txtPV_REGISTRACIJA.Size = New System.Drawing.Size(283, 20)
        Me.txtPV_REGISTRACIJA.StyleController = Me.LayoutStavke
        Me.txtPV_REGISTRACIJA.TabIndex = 11
        '
        'txtPV_SJEDISTA
        '
        Me.txtPV_SJEDISTA.EditValue = ""
        Me.txtPV_SJEDISTA.EnterMoveNextControl = True
        Me.txtPV_SJEDISTA.Location = New System.Drawing.Point(12, 308)
        Me.txtPV_SJEDISTA.Name = "txtPV_SJEDISTA"
        Me.txtPV_SJEDISTA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPV_SJEDISTA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPV_SJEDISTA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_SJEDISTA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_SJEDISTA.Properties.MaxLength = 50
        Me.txtPV_SJEDISTA.Size = New System.Drawing.Size(283, 20)
        Me.txtPV_SJEDISTA.StyleController = Me.LayoutStavke
        Me.txtPV_SJEDISTA.TabIndex = 9
        '
        'txtPV_PUTNIK
        '
        Me.txtPV_PUTNIK.EditValue = ""
        Me.txtPV_PUTNIK.EnterMoveNextControl = True
        Me.txtPV_PUTNIK.Location = New System.Drawing.Point(12, 148)
        Me.txtPV_PUTNIK.Name = "txtPV_PUTNIK"
        Me.txtPV_PUTNIK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPV_PUTNIK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPV_PUTNIK.Properties.MaxLength = 100
        Me.txtPV_PUTNIK.Size = New System.Drawing.Size(606, 20)
        Me.txtPV_PUTNIK.StyleController = Me.LayoutStavke
        Me.txtPV_PUTNIK.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPV_UKUPNAMASA, Me.lblPV_DATUM, Me.lblPV_BROJ, Me.lblPV_NOSIVOST, Me.lblPV_VOZAC, Me.lblPV_PUTNIK2, Me.lblPV_RELACIJA, Me.lblPV_VOZAC2, Me.lblPV_VOZILO, Me.lblPV_REGISTRACIJA, Me.lblPV_SJEDISTA, Me.lblPV_PUTNIK})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(630, 410)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblPV_UKUPNAMASA
        '
        Me.lblPV_UKUPNAMASA.Control = Me.txtPV_UKUPNAMASA
        Me.lblPV_UKUPNAMASA.Location = New System.Drawing.Point(287, 320)
        Me.lblPV_UKUPNAMASA.Name = "lblPV_UKUPNAMASA"
        Me.lblPV_UKUPNAMASA.Size = New System.Drawing.Size(323, 70)
        Me.lblPV_UKUPNAMASA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_UKUPNAMASA.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_DATUM
        '
        Me.lblPV_DATUM.Control = Me.txtPV_DATUM
        Me.lblPV_DATUM.Location = New System.Drawing.Point(287, 0)
        Me.lblPV_DATUM.Name = "lblPV_DATUM"
        Me.lblPV_DATUM.Size = New System.Drawing.Size(323, 40)
        Me.lblPV_DATUM.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_DATUM.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_BROJ
        '
        Me.lblPV_BROJ.Control = Me.txtPV_BROJ
        Me.lblPV_BROJ.Location = New System.Drawing.Point(0, 0)
        Me.lblPV_BROJ.Name = "lblPV_BROJ"
        Me.lblPV_BROJ.Size = New System.Drawing.Size(287, 40)
        Me.lblPV_BROJ.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_BROJ.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_NOSIVOST
        '
        Me.lblPV_NOSIVOST.Control = Me.txtPV_NOSIVOST
        Me.lblPV_NOSIVOST.Location = New System.Drawing.Point(287, 280)
        Me.lblPV_NOSIVOST.Name = "lblPV_NOSIVOST"
        Me.lblPV_NOSIVOST.Size = New System.Drawing.Size(323, 40)
        Me.lblPV_NOSIVOST.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_NOSIVOST.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_VOZAC
        '
        Me.lblPV_VOZAC.Control = Me.txtPV_VOZAC
        Me.lblPV_VOZAC.CustomizationFormText = "lblPV_VOZAC"
        Me.lblPV_VOZAC.Location = New System.Drawing.Point(0, 40)
        Me.lblPV_VOZAC.Name = "lblPV_VOZAC"
        Me.lblPV_VOZAC.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_VOZAC.Text = "lblPV_VOZAC2"
        Me.lblPV_VOZAC.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_VOZAC.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_PUTNIK2
        '
        Me.lblPV_PUTNIK2.Control = Me.txtPV_PUTNIK2
        Me.lblPV_PUTNIK2.Location = New System.Drawing.Point(0, 160)
        Me.lblPV_PUTNIK2.Name = "lblPV_PUTNIK2"
        Me.lblPV_PUTNIK2.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_PUTNIK2.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_PUTNIK2.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_RELACIJA
        '
        Me.lblPV_RELACIJA.Control = Me.txtPV_RELACIJA
        Me.lblPV_RELACIJA.Location = New System.Drawing.Point(0, 200)
        Me.lblPV_RELACIJA.Name = "lblPV_RELACIJA"
        Me.lblPV_RELACIJA.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_RELACIJA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_RELACIJA.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_VOZAC2
        '
        Me.lblPV_VOZAC2.Control = Me.txtPV_VOZAC2
        Me.lblPV_VOZAC2.Location = New System.Drawing.Point(0, 80)
        Me.lblPV_VOZAC2.Name = "lblPV_VOZAC2"
        Me.lblPV_VOZAC2.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_VOZAC2.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_VOZAC2.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_VOZILO
        '
        Me.lblPV_VOZILO.Control = Me.txtPV_VOZILO
        Me.lblPV_VOZILO.Location = New System.Drawing.Point(0, 240)
        Me.lblPV_VOZILO.Name = "lblPV_VOZILO"
        Me.lblPV_VOZILO.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_VOZILO.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_VOZILO.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_REGISTRACIJA
        '
        Me.lblPV_REGISTRACIJA.Control = Me.txtPV_REGISTRACIJA
        Me.lblPV_REGISTRACIJA.Location = New System.Drawing.Point(0, 320)
        Me.lblPV_REGISTRACIJA.Name = "lblPV_REGISTRACIJA"
        Me.lblPV_REGISTRACIJA.Size = New System.Drawing.Size(287, 70)
        Me.lblPV_REGISTRACIJA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_REGISTRACIJA.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_SJEDISTA
        '
        Me.lblPV_SJEDISTA.Control = Me.txtPV_SJEDISTA
        Me.lblPV_SJEDISTA.Location = New System.Drawing.Point(0, 280)
        Me.lblPV_SJEDISTA.Name = "lblPV_SJEDISTA"
        Me.lblPV_SJEDISTA.Size = New System.Drawing.Size(287, 40)
        Me.lblPV_SJEDISTA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_SJEDISTA.TextSize = New System.Drawing.Size(101, 13)
        '
        'lblPV_PUTNIK
        '
        Me.lblPV_PUTNIK.Control = Me.txtPV_PUTNIK
        Me.lblPV_PUTNIK.Location = New System.Drawing.Point(0, 120)
        Me.lblPV_PUTNIK.Name = "lblPV_PUTNIK"
        Me.lblPV_PUTNIK.Size = New System.Drawing.Size(610, 40)
        Me.lblPV_PUTNIK.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPV_PUTNIK.TextSize = New System.Drawing.Size(101, 13)
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer Softver d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Putni Nalozi"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "arrow_left_16.png")
        Me.imgList.Images.SetKeyName(1, "arrow_right_16.png")
        Me.imgList.Images.SetKeyName(2, "autofit_16.png")
        Me.imgList.Images.SetKeyName(3, "floppy_16.png")
        Me.imgList.Images.SetKeyName(4, "restore_16.png")
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(752, 93)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 15
        Me.comboOpcije.Properties.SmallImages = Me.imgList
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 44
        '
        'PutniVozilaTeretniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PutniVozilaTeretniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(740, 560)
        Me.Name = "PutniVozilaTeretniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PutniVozilaForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutStavke.ResumeLayout(False)
        CType(Me.txtPV_UKUPNAMASA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_DATUM.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_DATUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_BROJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_NOSIVOST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_PUTNIK2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_RELACIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZAC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_VOZILO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_REGISTRACIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_SJEDISTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPV_PUTNIK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_UKUPNAMASA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_DATUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_BROJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_NOSIVOST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_VOZAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_PUTNIK2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_RELACIJA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_VOZAC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_VOZILO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_REGISTRACIJA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_SJEDISTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPV_PUTNIK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPV_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_RELACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_VOZILO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_SJEDISTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_REGISTRACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtPV_REGISTRACIJA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_SJEDISTA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_VOZILO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_RELACIJA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_VOZAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_BROJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_DATUM As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents txtPV_VOZAC2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnPrintajNalog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupPrintaj As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colPV_VOZAC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_NOSIVOST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_PUTNIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_PUTNIK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPV_UKUPNAMASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtPV_PUTNIK As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_UKUPNAMASA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_NOSIVOST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPV_PUTNIK2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutStavke As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblPV_UKUPNAMASA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_DATUM As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_BROJ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_NOSIVOST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_VOZAC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_PUTNIK2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_RELACIJA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_VOZAC2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_VOZILO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_REGISTRACIJA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_SJEDISTA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPV_PUTNIK As DevExpress.XtraLayout.LayoutControlItem
End Class
