Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMRuteForm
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMRuteForm))
        Me.gvSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRSID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnerNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_CENTRALAKUPCA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LATITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LONGITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_POVRSINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gvZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRutaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKomercijalistaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKomercijalistIme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSedmica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PopupNovi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnKopiraj = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnNovi = New DevExpress.XtraEditors.DropDownButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_JMB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_GRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DIREKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PORESKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_KANTON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_CENTRALA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_RANG2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblSedmica = New DevExpress.XtraEditors.LabelControl()
        Me.cboSedmica = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDani = New DevExpress.XtraEditors.LabelControl()
        Me.cboDani = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.gvSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSedmica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvSta
        '
        Me.gvSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRSID, Me.colRutaID2, Me.colPartnerID, Me.colPartnerNaziv, Me.colOrderID, Me.colP_TIPPARTNERA, Me.colP_CENTRALAKUPCA, Me.colP_RANG, Me.colP_LATITUDE, Me.colP_LONGITUDE, Me.colP_POVRSINA})
        Me.gvSta.GridControl = Me.GCC
        Me.gvSta.Name = "gvSta"
        Me.gvSta.OptionsView.ShowGroupPanel = False
        Me.gvSta.OptionsView.ShowIndicator = False
        '
        'colRSID
        '
        Me.colRSID.Caption = "rs_id"
        Me.colRSID.FieldName = "RS_ID"
        Me.colRSID.Name = "colRSID"
        Me.colRSID.OptionsColumn.AllowEdit = False
        Me.colRSID.OptionsColumn.AllowFocus = False
        '
        'colRutaID2
        '
        Me.colRutaID2.Caption = "rutaid"
        Me.colRutaID2.FieldName = "RutaID"
        Me.colRutaID2.Name = "colRutaID2"
        Me.colRutaID2.OptionsColumn.AllowEdit = False
        Me.colRutaID2.OptionsColumn.AllowFocus = False
        '
        'colPartnerID
        '
        Me.colPartnerID.Caption = "partner"
        Me.colPartnerID.FieldName = "PartnerID"
        Me.colPartnerID.Name = "colPartnerID"
        Me.colPartnerID.OptionsColumn.AllowEdit = False
        Me.colPartnerID.OptionsColumn.AllowFocus = False
        Me.colPartnerID.Visible = True
        Me.colPartnerID.VisibleIndex = 0
        Me.colPartnerID.Width = 110
        '
        'colPartnerNaziv
        '
        Me.colPartnerNaziv.Caption = "part"
        Me.colPartnerNaziv.FieldName = "PartnerNaziv"
        Me.colPartnerNaziv.Name = "colPartnerNaziv"
        Me.colPartnerNaziv.OptionsColumn.AllowEdit = False
        Me.colPartnerNaziv.OptionsColumn.AllowFocus = False
        Me.colPartnerNaziv.Visible = True
        Me.colPartnerNaziv.VisibleIndex = 1
        Me.colPartnerNaziv.Width = 205
        '
        'colOrderID
        '
        Me.colOrderID.Caption = "order"
        Me.colOrderID.FieldName = "OrderID"
        Me.colOrderID.Name = "colOrderID"
        Me.colOrderID.OptionsColumn.AllowEdit = False
        Me.colOrderID.OptionsColumn.AllowFocus = False
        Me.colOrderID.Visible = True
        Me.colOrderID.VisibleIndex = 2
        Me.colOrderID.Width = 96
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.Caption = "tip partnera"
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.Visible = True
        Me.colP_TIPPARTNERA.VisibleIndex = 3
        Me.colP_TIPPARTNERA.Width = 96
        '
        'colP_CENTRALAKUPCA
        '
        Me.colP_CENTRALAKUPCA.Caption = "centrala"
        Me.colP_CENTRALAKUPCA.FieldName = "P_CENTRALAKUPCA"
        Me.colP_CENTRALAKUPCA.Name = "colP_CENTRALAKUPCA"
        Me.colP_CENTRALAKUPCA.OptionsColumn.AllowEdit = False
        Me.colP_CENTRALAKUPCA.OptionsColumn.AllowFocus = False
        Me.colP_CENTRALAKUPCA.Visible = True
        Me.colP_CENTRALAKUPCA.VisibleIndex = 4
        Me.colP_CENTRALAKUPCA.Width = 96
        '
        'colP_RANG
        '
        Me.colP_RANG.Caption = "rang"
        Me.colP_RANG.FieldName = "P_RANG"
        Me.colP_RANG.Name = "colP_RANG"
        Me.colP_RANG.OptionsColumn.AllowEdit = False
        Me.colP_RANG.OptionsColumn.AllowFocus = False
        Me.colP_RANG.Visible = True
        Me.colP_RANG.VisibleIndex = 5
        Me.colP_RANG.Width = 96
        '
        'colP_LATITUDE
        '
        Me.colP_LATITUDE.Caption = "lat"
        Me.colP_LATITUDE.FieldName = "P_LATITUDE"
        Me.colP_LATITUDE.Name = "colP_LATITUDE"
        Me.colP_LATITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LATITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LATITUDE.Visible = True
        Me.colP_LATITUDE.VisibleIndex = 6
        Me.colP_LATITUDE.Width = 96
        '
        'colP_LONGITUDE
        '
        Me.colP_LONGITUDE.Caption = "lon"
        Me.colP_LONGITUDE.FieldName = "P_LONGITUDE"
        Me.colP_LONGITUDE.Name = "colP_LONGITUDE"
        Me.colP_LONGITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LONGITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LONGITUDE.Visible = True
        Me.colP_LONGITUDE.VisibleIndex = 7
        Me.colP_LONGITUDE.Width = 96
        '
        'colP_POVRSINA
        '
        Me.colP_POVRSINA.Caption = "povrsina"
        Me.colP_POVRSINA.FieldName = "P_POVRSINA"
        Me.colP_POVRSINA.Name = "colP_POVRSINA"
        Me.colP_POVRSINA.OptionsColumn.AllowEdit = False
        Me.colP_POVRSINA.OptionsColumn.AllowFocus = False
        Me.colP_POVRSINA.Visible = True
        Me.colP_POVRSINA.VisibleIndex = 8
        Me.colP_POVRSINA.Width = 102
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GridLevelNode1.LevelTemplate = Me.gvSta
        GridLevelNode1.RelationName = "ZagSta"
        Me.GCC.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GCC.Location = New System.Drawing.Point(12, 88)
        Me.GCC.MainView = Me.gvZag
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(995, 568)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvZag, Me.gvSta})
        '
        'gvZag
        '
        Me.gvZag.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvZag.ChildGridLevelName = "ZagSta"
        Me.gvZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRutaID, Me.colKomercijalistaID, Me.colKomercijalistIme, Me.colDan, Me.colSedmica})
        Me.gvZag.GridControl = Me.GCC
        Me.gvZag.Name = "gvZag"
        Me.gvZag.OptionsDetail.DetailMode = DevExpress.XtraGrid.Views.Grid.DetailMode.Embedded
        Me.gvZag.OptionsDetail.ShowDetailTabs = False
        Me.gvZag.OptionsDetail.ShowEmbeddedDetailIndent = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvZag.OptionsView.ShowAutoFilterRow = True
        Me.gvZag.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvZag.OptionsView.ShowIndicator = False
        '
        'colRutaID
        '
        Me.colRutaID.Caption = "rutaid"
        Me.colRutaID.FieldName = "RutaID"
        Me.colRutaID.Name = "colRutaID"
        Me.colRutaID.OptionsColumn.AllowEdit = False
        Me.colRutaID.OptionsColumn.AllowFocus = False
        '
        'colKomercijalistaID
        '
        Me.colKomercijalistaID.Caption = "komercijalist"
        Me.colKomercijalistaID.FieldName = "KomercijalistaID"
        Me.colKomercijalistaID.Name = "colKomercijalistaID"
        Me.colKomercijalistaID.OptionsColumn.AllowEdit = False
        Me.colKomercijalistaID.OptionsColumn.AllowFocus = False
        Me.colKomercijalistaID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKomercijalistaID.Visible = True
        Me.colKomercijalistaID.VisibleIndex = 0
        '
        'colKomercijalistIme
        '
        Me.colKomercijalistIme.Caption = "komerc"
        Me.colKomercijalistIme.FieldName = "KomercijalistIme"
        Me.colKomercijalistIme.Name = "colKomercijalistIme"
        Me.colKomercijalistIme.OptionsColumn.AllowEdit = False
        Me.colKomercijalistIme.OptionsColumn.AllowFocus = False
        Me.colKomercijalistIme.Visible = True
        Me.colKomercijalistIme.VisibleIndex = 1
        '
        'colDan
        '
        Me.colDan.Caption = "dan"
        Me.colDan.FieldName = "Dan"
        Me.colDan.Name = "colDan"
        Me.colDan.OptionsColumn.AllowEdit = False
        Me.colDan.OptionsColumn.AllowFocus = False
        Me.colDan.Visible = True
        Me.colDan.VisibleIndex = 2
        '
        'colSedmica
        '
        Me.colSedmica.Caption = "sedmica"
        Me.colSedmica.FieldName = "Sedmica"
        Me.colSedmica.Name = "colSedmica"
        Me.colSedmica.OptionsColumn.AllowEdit = False
        Me.colSedmica.OptionsColumn.AllowFocus = False
        Me.colSedmica.Visible = True
        Me.colSedmica.VisibleIndex = 3
        '
        'PopupNovi
        '
        Me.PopupNovi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiraj)})
        Me.PopupNovi.Manager = Me.BarManager1
        Me.PopupNovi.Name = "PopupNovi"
        '
        'btnKopiraj
        '
        Me.btnKopiraj.Caption = "btnKopiraj"
        Me.btnKopiraj.Id = 0
        Me.btnKopiraj.Name = "btnKopiraj"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKopiraj})
        Me.BarManager1.MaxItemId = 1
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1132, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 668)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1132, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 668)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1132, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 668)
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.DropDownControl = Me.PopupNovi
        Me.btnNovi.Location = New System.Drawing.Point(1024, 470)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 65
        Me.btnNovi.Text = "novi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(1024, 624)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 64
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(1024, 584)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 63
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(1024, 546)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 62
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(1024, 508)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 61
        Me.btnIzmjeni.Text = "Izmjeni"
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
        Me.lblTIP.Location = New System.Drawing.Point(2, 2)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(1128, 80)
        Me.lblTIP.TabIndex = 70
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(1056, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 71
        '
        'xTC
        '
        Me.xTC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(12, 88)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(995, 568)
        Me.xTC.TabIndex = 76
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblCode)
        Me.xTP1.Controls.Add(Me.GCPartneri)
        Me.xTP1.Controls.Add(Me.lblSedmica)
        Me.xTP1.Controls.Add(Me.cboSedmica)
        Me.xTP1.Controls.Add(Me.lblDani)
        Me.xTP1.Controls.Add(Me.cboDani)
        Me.xTP1.Controls.Add(Me.lbnObrJed)
        Me.xTP1.Controls.Add(Me.txtObrJed)
        Me.xTP1.Controls.Add(Me.lblObrJed)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(993, 543)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblCode
        '
        Me.lblCode.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblCode.Appearance.Options.UseBackColor = True
        Me.lblCode.Location = New System.Drawing.Point(338, 29)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(35, 13)
        Me.lblCode.TabIndex = 8
        Me.lblCode.Text = "lblCode"
        Me.lblCode.Visible = False
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(12, 62)
        Me.GCPartneri.MainView = Me.GView
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(967, 468)
        Me.GCPartneri.TabIndex = 7
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_JMB, Me.colP_NAZIV, Me.colP_TIPNAZIV, Me.colP_ULICA, Me.colP_GRADID, Me.colG_GRADIME, Me.colP_ZIP, Me.colP_DIREKTOR, Me.colP_KONTAKTOSOBA, Me.colP_OBRJED, Me.colP_PORESKI, Me.colP_TIPPARTNERA2, Me.colK_KANTON, Me.colOJ_NAZIV, Me.colP_UPOZORENJE, Me.colP_CENTRALA, Me.colP_RANG2, Me.colOrder, Me.colSelect})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCPartneri
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsBehavior.UnboundColumnExpressionEditorMode = DevExpress.XtraEditors.ExpressionEditorMode.AutoComplete
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.UseNewCustomFilterDialog = True
        Me.GView.OptionsSelection.CheckBoxSelectorField = "SelectID"
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_SIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 1
        '
        'colP_JMB
        '
        Me.colP_JMB.FieldName = "P_JIB"
        Me.colP_JMB.Name = "colP_JMB"
        Me.colP_JMB.OptionsColumn.AllowEdit = False
        Me.colP_JMB.OptionsColumn.AllowFocus = False
        Me.colP_JMB.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_JMB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 2
        Me.colP_NAZIV.Width = 150
        '
        'colP_TIPNAZIV
        '
        Me.colP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.colP_TIPNAZIV.Name = "colP_TIPNAZIV"
        Me.colP_TIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_TIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_ULICA
        '
        Me.colP_ULICA.FieldName = "P_ULICA"
        Me.colP_ULICA.Name = "colP_ULICA"
        Me.colP_ULICA.OptionsColumn.AllowEdit = False
        Me.colP_ULICA.OptionsColumn.AllowFocus = False
        Me.colP_ULICA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_ULICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_GRADID
        '
        Me.colP_GRADID.FieldName = "P_GRADID"
        Me.colP_GRADID.Name = "colP_GRADID"
        Me.colP_GRADID.OptionsColumn.AllowEdit = False
        Me.colP_GRADID.OptionsColumn.AllowFocus = False
        Me.colP_GRADID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colG_GRADIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 3
        '
        'colP_ZIP
        '
        Me.colP_ZIP.FieldName = "P_ZIP"
        Me.colP_ZIP.Name = "colP_ZIP"
        Me.colP_ZIP.OptionsColumn.AllowEdit = False
        Me.colP_ZIP.OptionsColumn.AllowFocus = False
        Me.colP_ZIP.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_ZIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_DIREKTOR
        '
        Me.colP_DIREKTOR.FieldName = "P_DIREKTOR"
        Me.colP_DIREKTOR.Name = "colP_DIREKTOR"
        Me.colP_DIREKTOR.OptionsColumn.AllowEdit = False
        Me.colP_DIREKTOR.OptionsColumn.AllowFocus = False
        Me.colP_DIREKTOR.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_DIREKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_KONTAKTOSOBA
        '
        Me.colP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.Name = "colP_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_OBRJED
        '
        Me.colP_OBRJED.FieldName = "P_OBRJED"
        Me.colP_OBRJED.Name = "colP_OBRJED"
        Me.colP_OBRJED.OptionsColumn.AllowEdit = False
        Me.colP_OBRJED.OptionsColumn.AllowFocus = False
        Me.colP_OBRJED.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_OBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colP_PORESKI
        '
        Me.colP_PORESKI.FieldName = "P_PIB_LK"
        Me.colP_PORESKI.Name = "colP_PORESKI"
        Me.colP_PORESKI.OptionsColumn.AllowEdit = False
        Me.colP_PORESKI.OptionsColumn.AllowFocus = False
        Me.colP_PORESKI.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_TIPPARTNERA2
        '
        Me.colP_TIPPARTNERA2.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA2.Name = "colP_TIPPARTNERA2"
        Me.colP_TIPPARTNERA2.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA2.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_TIPPARTNERA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_TIPPARTNERA2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_TIPPARTNERA2.Visible = True
        Me.colP_TIPPARTNERA2.VisibleIndex = 5
        '
        'colK_KANTON
        '
        Me.colK_KANTON.FieldName = "K_KANTON"
        Me.colK_KANTON.Name = "colK_KANTON"
        Me.colK_KANTON.OptionsColumn.AllowEdit = False
        Me.colK_KANTON.OptionsColumn.AllowFocus = False
        Me.colK_KANTON.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colK_KANTON.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colK_KANTON.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colK_KANTON.Visible = True
        Me.colK_KANTON.VisibleIndex = 4
        Me.colK_KANTON.Width = 110
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 6
        '
        'colP_UPOZORENJE
        '
        Me.colP_UPOZORENJE.Caption = "GridColumn1"
        Me.colP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.colP_UPOZORENJE.Name = "colP_UPOZORENJE"
        Me.colP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.colP_UPOZORENJE.OptionsColumn.AllowFocus = False
        '
        'colP_CENTRALA
        '
        Me.colP_CENTRALA.FieldName = "P_CENTRALA"
        Me.colP_CENTRALA.Name = "colP_CENTRALA"
        Me.colP_CENTRALA.OptionsColumn.AllowEdit = False
        Me.colP_CENTRALA.OptionsColumn.AllowFocus = False
        Me.colP_CENTRALA.Visible = True
        Me.colP_CENTRALA.VisibleIndex = 7
        '
        'colP_RANG2
        '
        Me.colP_RANG2.FieldName = "P_RANG"
        Me.colP_RANG2.Name = "colP_RANG2"
        Me.colP_RANG2.OptionsColumn.AllowEdit = False
        Me.colP_RANG2.OptionsColumn.AllowFocus = False
        Me.colP_RANG2.Visible = True
        Me.colP_RANG2.VisibleIndex = 8
        '
        'colOrder
        '
        Me.colOrder.Caption = "Order"
        Me.colOrder.FieldName = "OrderID"
        Me.colOrder.Name = "colOrder"
        Me.colOrder.ShowUnboundExpressionMenu = True
        Me.colOrder.Tag = CType(0, Short)
        Me.colOrder.Visible = True
        Me.colOrder.VisibleIndex = 9
        '
        'colSelect
        '
        Me.colSelect.Caption = "Moj Select"
        Me.colSelect.FieldName = "SelectID"
        Me.colSelect.Name = "colSelect"
        Me.colSelect.ShowUnboundExpressionMenu = True
        Me.colSelect.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSelect.Visible = True
        Me.colSelect.VisibleIndex = 10
        '
        'lblSedmica
        '
        Me.lblSedmica.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSedmica.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSedmica.Appearance.Options.UseFont = True
        Me.lblSedmica.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSedmica.Location = New System.Drawing.Point(850, 17)
        Me.lblSedmica.Name = "lblSedmica"
        Me.lblSedmica.Size = New System.Drawing.Size(49, 13)
        Me.lblSedmica.TabIndex = 5
        Me.lblSedmica.Text = "lblSedmica"
        '
        'cboSedmica
        '
        Me.cboSedmica.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSedmica.EnterMoveNextControl = True
        Me.cboSedmica.Location = New System.Drawing.Point(849, 36)
        Me.cboSedmica.MenuManager = Me.BarManager1
        Me.cboSedmica.Name = "cboSedmica"
        Me.cboSedmica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSedmica.Properties.DropDownRows = 4
        Me.cboSedmica.Properties.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboSedmica.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSedmica.Size = New System.Drawing.Size(130, 20)
        Me.cboSedmica.TabIndex = 6
        '
        'lblDani
        '
        Me.lblDani.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDani.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDani.Appearance.Options.UseFont = True
        Me.lblDani.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDani.Location = New System.Drawing.Point(708, 17)
        Me.lblDani.Name = "lblDani"
        Me.lblDani.Size = New System.Drawing.Size(31, 13)
        Me.lblDani.TabIndex = 3
        Me.lblDani.Text = "lblDani"
        '
        'cboDani
        '
        Me.cboDani.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboDani.EnterMoveNextControl = True
        Me.cboDani.Location = New System.Drawing.Point(707, 36)
        Me.cboDani.MenuManager = Me.BarManager1
        Me.cboDani.Name = "cboDani"
        Me.cboDani.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDani.Properties.Items.AddRange(New Object() {"1. Ponedjeljak", "2. Utorak", "3. Srijeda", "4. Četvrtak", "5. Petak", "6. Subota", "7. Nedjelja"})
        Me.cboDani.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDani.Size = New System.Drawing.Size(130, 20)
        Me.cboDani.TabIndex = 4
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(147, 39)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 2
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(12, 36)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(129, 20)
        Me.txtObrJed.TabIndex = 1
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblObrJed.Location = New System.Drawing.Point(12, 17)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 0
        Me.lblObrJed.Text = "lblObrJed"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Nacini placanja"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent})
        '
        'PrintableComponent
        '
        Me.PrintableComponent.Component = Me.GCC
        Me.PrintableComponent.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent.PrintingSystemBase = Me.PrintGControl
        '
        'CRMRuteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1132, 668)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("CRMRuteForm.IconOptions.Image"), System.Drawing.Image)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(850, 600)
        Me.Name = "CRMRuteForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMRuteForm"
        CType(Me.gvSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSedmica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRSID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartnerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrderID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRutaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSedmica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKomercijalistaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PopupNovi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnKopiraj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnNovi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPartnerNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKomercijalistIme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_CENTRALAKUPCA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_LATITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_LONGITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_POVRSINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSedmica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSedmica As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDani As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDani As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_JMB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_ULICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_GRADID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_ZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_DIREKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_KONTAKTOSOBA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_PORESKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KANTON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_UPOZORENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_CENTRALA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_RANG2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents colSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent As DevExpress.XtraPrinting.PrintableComponentLink
End Class
