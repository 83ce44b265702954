<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExOfficeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExOfficeForm))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEXS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collEXZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_VALUTA1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_VALUTA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_IZNOS1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_IZNOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_PROVIZIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_PROVIZIJAPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_IMEPREZIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_BROJDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXS_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPopis = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisPredracuni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisKreiranjeStornoFakture = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKopiranjeDokumenata = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEXZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ceProknjizeno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceNeproknjizeno = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlSta = New DevExpress.XtraEditors.PanelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.ceProvizijaPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznos2 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceProvizija = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznos1 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpValuta2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpValuta1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblProvizijaPosto = New DevExpress.XtraEditors.LabelControl()
        Me.txtDok = New DevExpress.XtraEditors.TextEdit()
        Me.txtBrojDok = New DevExpress.XtraEditors.TextEdit()
        Me.lblIznos2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblProvizija = New DevExpress.XtraEditors.LabelControl()
        Me.lblValuta2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznos1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.lblValuta1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojDok = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.lblImePrezime = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtImePrezime = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.GCPolozi = New DevExpress.XtraGrid.GridControl()
        Me.GVNacinPlacanja = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEXP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colllEXZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXP_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXP_VALUTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNacinPlacanja = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepIznosUplate = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.txtVN = New DevExpress.XtraEditors.TextEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.deDatNalog = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatNalog = New DevExpress.XtraEditors.LabelControl()
        Me.txtNalog = New DevExpress.XtraEditors.TextEdit()
        Me.lblNalog = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ceProknjizeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNeproknjizeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.SuspendLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceProvizijaPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceProvizija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImePrezime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.GCPolozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatNalog.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(888, 299)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEXS_ID, Me.collEXZ_ID, Me.colEXS_DOK, Me.colEXS_DATUM, Me.colEXS_VALUTA1, Me.colEXS_VALUTA2, Me.colEXS_IZNOS1, Me.colEXS_IZNOS2, Me.colEXS_PROVIZIJA, Me.colEXS_PROVIZIJAPOSTO, Me.colEXS_PARTNER, Me.colEXS_IMEPREZIME, Me.colEXS_BROJDOK, Me.colEXS_NAPOMENA})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colEXS_ID
        '
        Me.colEXS_ID.Caption = "ID"
        Me.colEXS_ID.FieldName = "ID"
        Me.colEXS_ID.Name = "colEXS_ID"
        Me.colEXS_ID.OptionsColumn.AllowEdit = False
        Me.colEXS_ID.OptionsColumn.AllowFocus = False
        '
        'collEXZ_ID
        '
        Me.collEXZ_ID.Caption = "ID"
        Me.collEXZ_ID.FieldName = "ID"
        Me.collEXZ_ID.Name = "collEXZ_ID"
        Me.collEXZ_ID.OptionsColumn.AllowEdit = False
        Me.collEXZ_ID.OptionsColumn.AllowFocus = False
        '
        'colEXS_DOK
        '
        Me.colEXS_DOK.Caption = "DOK"
        Me.colEXS_DOK.FieldName = "DOK"
        Me.colEXS_DOK.Name = "colEXS_DOK"
        Me.colEXS_DOK.OptionsColumn.AllowEdit = False
        Me.colEXS_DOK.OptionsColumn.AllowFocus = False
        Me.colEXS_DOK.Visible = True
        Me.colEXS_DOK.VisibleIndex = 0
        '
        'colEXS_DATUM
        '
        Me.colEXS_DATUM.Caption = "DATUM"
        Me.colEXS_DATUM.FieldName = "DATUM"
        Me.colEXS_DATUM.Name = "colEXS_DATUM"
        Me.colEXS_DATUM.OptionsColumn.AllowEdit = False
        Me.colEXS_DATUM.OptionsColumn.AllowFocus = False
        Me.colEXS_DATUM.Visible = True
        Me.colEXS_DATUM.VisibleIndex = 1
        '
        'colEXS_VALUTA1
        '
        Me.colEXS_VALUTA1.Caption = "VALUTA1"
        Me.colEXS_VALUTA1.FieldName = "VALUTA1"
        Me.colEXS_VALUTA1.Name = "colEXS_VALUTA1"
        Me.colEXS_VALUTA1.OptionsColumn.AllowEdit = False
        Me.colEXS_VALUTA1.OptionsColumn.AllowFocus = False
        Me.colEXS_VALUTA1.Visible = True
        Me.colEXS_VALUTA1.VisibleIndex = 2
        '
        'colEXS_VALUTA2
        '
        Me.colEXS_VALUTA2.Caption = "VALUTA2"
        Me.colEXS_VALUTA2.FieldName = "VALUTA2"
        Me.colEXS_VALUTA2.Name = "colEXS_VALUTA2"
        Me.colEXS_VALUTA2.OptionsColumn.AllowEdit = False
        Me.colEXS_VALUTA2.OptionsColumn.AllowFocus = False
        Me.colEXS_VALUTA2.Visible = True
        Me.colEXS_VALUTA2.VisibleIndex = 3
        '
        'colEXS_IZNOS1
        '
        Me.colEXS_IZNOS1.Caption = "IZNOS1"
        Me.colEXS_IZNOS1.FieldName = "IZNOS1"
        Me.colEXS_IZNOS1.Name = "colEXS_IZNOS1"
        Me.colEXS_IZNOS1.OptionsColumn.AllowEdit = False
        Me.colEXS_IZNOS1.OptionsColumn.AllowFocus = False
        Me.colEXS_IZNOS1.Visible = True
        Me.colEXS_IZNOS1.VisibleIndex = 4
        '
        'colEXS_IZNOS2
        '
        Me.colEXS_IZNOS2.Caption = "IZNOS2"
        Me.colEXS_IZNOS2.FieldName = "IZNOS2"
        Me.colEXS_IZNOS2.Name = "colEXS_IZNOS2"
        Me.colEXS_IZNOS2.OptionsColumn.AllowEdit = False
        Me.colEXS_IZNOS2.OptionsColumn.AllowFocus = False
        Me.colEXS_IZNOS2.Visible = True
        Me.colEXS_IZNOS2.VisibleIndex = 5
        '
        'colEXS_PROVIZIJA
        '
        Me.colEXS_PROVIZIJA.Caption = "PROVIZIJA"
        Me.colEXS_PROVIZIJA.FieldName = "PROVIZIJA"
        Me.colEXS_PROVIZIJA.Name = "colEXS_PROVIZIJA"
        Me.colEXS_PROVIZIJA.OptionsColumn.AllowEdit = False
        Me.colEXS_PROVIZIJA.OptionsColumn.AllowFocus = False
        Me.colEXS_PROVIZIJA.Visible = True
        Me.colEXS_PROVIZIJA.VisibleIndex = 6
        '
        'colEXS_PROVIZIJAPOSTO
        '
        Me.colEXS_PROVIZIJAPOSTO.Caption = "PROVIZIJAPOSTO"
        Me.colEXS_PROVIZIJAPOSTO.FieldName = "PROVIZIJAPOSTO"
        Me.colEXS_PROVIZIJAPOSTO.Name = "colEXS_PROVIZIJAPOSTO"
        Me.colEXS_PROVIZIJAPOSTO.OptionsColumn.AllowEdit = False
        Me.colEXS_PROVIZIJAPOSTO.OptionsColumn.AllowFocus = False
        Me.colEXS_PROVIZIJAPOSTO.Visible = True
        Me.colEXS_PROVIZIJAPOSTO.VisibleIndex = 7
        '
        'colEXS_PARTNER
        '
        Me.colEXS_PARTNER.Caption = "PARTNER"
        Me.colEXS_PARTNER.FieldName = "PARTNER"
        Me.colEXS_PARTNER.Name = "colEXS_PARTNER"
        Me.colEXS_PARTNER.OptionsColumn.AllowEdit = False
        Me.colEXS_PARTNER.OptionsColumn.AllowFocus = False
        Me.colEXS_PARTNER.Visible = True
        Me.colEXS_PARTNER.VisibleIndex = 8
        '
        'colEXS_IMEPREZIME
        '
        Me.colEXS_IMEPREZIME.Caption = "IMEPREZIME"
        Me.colEXS_IMEPREZIME.FieldName = "IMEPREZIME"
        Me.colEXS_IMEPREZIME.Name = "colEXS_IMEPREZIME"
        Me.colEXS_IMEPREZIME.OptionsColumn.AllowEdit = False
        Me.colEXS_IMEPREZIME.OptionsColumn.AllowFocus = False
        Me.colEXS_IMEPREZIME.Visible = True
        Me.colEXS_IMEPREZIME.VisibleIndex = 9
        '
        'colEXS_BROJDOK
        '
        Me.colEXS_BROJDOK.Caption = "BROJDOK"
        Me.colEXS_BROJDOK.FieldName = "BROJDOK"
        Me.colEXS_BROJDOK.Name = "colEXS_BROJDOK"
        Me.colEXS_BROJDOK.OptionsColumn.AllowEdit = False
        Me.colEXS_BROJDOK.OptionsColumn.AllowFocus = False
        Me.colEXS_BROJDOK.Visible = True
        Me.colEXS_BROJDOK.VisibleIndex = 10
        '
        'colEXS_NAPOMENA
        '
        Me.colEXS_NAPOMENA.Caption = "NAPOMENA"
        Me.colEXS_NAPOMENA.FieldName = "NAPOMENA"
        Me.colEXS_NAPOMENA.Name = "colEXS_NAPOMENA"
        Me.colEXS_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colEXS_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colEXS_NAPOMENA.Visible = True
        Me.colEXS_NAPOMENA.VisibleIndex = 11
        '
        'pnlDole
        '
        Me.pnlDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDole.Controls.Add(Me.btnKnjizi)
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Location = New System.Drawing.Point(0, 300)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(890, 42)
        Me.pnlDole.TabIndex = 2
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(336, 5)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 6
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(118, 5)
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopis)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPopis
        '
        Me.btnPopis.Caption = "btnPopis"
        Me.btnPopis.Id = 1
        Me.btnPopis.Name = "btnPopis"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisPredracuni, Me.btnPopis, Me.btnSnimiIzgled, Me.btnServisKreiranjeStornoFakture, Me.btnDefaultIzgled, Me.btnSnimiStaZatvori, Me.btnKopiranjeDokumenata})
        Me.BarManager1.MaxItemId = 20
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(895, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 646)
        Me.barDockControlBottom.Size = New System.Drawing.Size(895, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 646)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(895, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 646)
        '
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 0
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 2
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnServisKreiranjeStornoFakture
        '
        Me.btnServisKreiranjeStornoFakture.Caption = "btnServisKreiranjeStornoFakture"
        Me.btnServisKreiranjeStornoFakture.Id = 3
        Me.btnServisKreiranjeStornoFakture.Name = "btnServisKreiranjeStornoFakture"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 4
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 5
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnKopiranjeDokumenata
        '
        Me.btnKopiranjeDokumenata.Caption = "btnKopiranjeDokumenata"
        Me.btnKopiranjeDokumenata.Id = 7
        Me.btnKopiranjeDokumenata.Name = "btnKopiranjeDokumenata"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(227, 5)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 7
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPredracuni), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKreiranjeStornoFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeDokumenata)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 5)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(669, 5)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 5
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(778, 5)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 4
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(778, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 3
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(0, 54)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.Size = New System.Drawing.Size(888, 237)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEXZ_ID, Me.colEXZ_VN, Me.colEXZ_NALOG, Me.colEXZ_DATNALOG})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Konto", Nothing, "", 0)})
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        '
        'colEXZ_ID
        '
        Me.colEXZ_ID.Caption = "ID"
        Me.colEXZ_ID.FieldName = "EX_ID"
        Me.colEXZ_ID.Name = "colEXZ_ID"
        Me.colEXZ_ID.OptionsColumn.AllowEdit = False
        Me.colEXZ_ID.OptionsColumn.AllowFocus = False
        Me.colEXZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colEXZ_VN
        '
        Me.colEXZ_VN.Caption = "VN"
        Me.colEXZ_VN.FieldName = "EXZ_VN"
        Me.colEXZ_VN.Name = "colEXZ_VN"
        Me.colEXZ_VN.OptionsColumn.AllowEdit = False
        Me.colEXZ_VN.OptionsColumn.AllowFocus = False
        Me.colEXZ_VN.Visible = True
        Me.colEXZ_VN.VisibleIndex = 0
        '
        'colEXZ_NALOG
        '
        Me.colEXZ_NALOG.Caption = "NALOG"
        Me.colEXZ_NALOG.FieldName = "EXZ_NALOG"
        Me.colEXZ_NALOG.Name = "colEXZ_NALOG"
        Me.colEXZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colEXZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colEXZ_NALOG.Visible = True
        Me.colEXZ_NALOG.VisibleIndex = 1
        '
        'colEXZ_DATNALOG
        '
        Me.colEXZ_DATNALOG.Caption = "DATNALOG"
        Me.colEXZ_DATNALOG.FieldName = "EXZ_DATNALOG"
        Me.colEXZ_DATNALOG.Name = "colEXZ_DATNALOG"
        Me.colEXZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colEXZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colEXZ_DATNALOG.Visible = True
        Me.colEXZ_DATNALOG.VisibleIndex = 2
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(1, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.pnlSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.MinSize = 200
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(892, 643)
        Me.SCC.SplitterPosition = 290
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(666, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 2
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ceProknjizeno)
        Me.GroupControl2.Controls.Add(Me.ceNeproknjizeno)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(169, 54)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "GroupControl2"
        '
        'ceProknjizeno
        '
        Me.ceProknjizeno.Location = New System.Drawing.Point(84, 26)
        Me.ceProknjizeno.Name = "ceProknjizeno"
        Me.ceProknjizeno.Properties.Caption = "CheckEdit2"
        Me.ceProknjizeno.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceProknjizeno.Properties.RadioGroupIndex = 0
        Me.ceProknjizeno.Size = New System.Drawing.Size(80, 22)
        Me.ceProknjizeno.TabIndex = 1
        Me.ceProknjizeno.TabStop = False
        '
        'ceNeproknjizeno
        '
        Me.ceNeproknjizeno.EditValue = True
        Me.ceNeproknjizeno.Location = New System.Drawing.Point(4, 26)
        Me.ceNeproknjizeno.Name = "ceNeproknjizeno"
        Me.ceNeproknjizeno.Properties.Caption = "CheckEdit1"
        Me.ceNeproknjizeno.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceNeproknjizeno.Properties.RadioGroupIndex = 0
        Me.ceNeproknjizeno.Size = New System.Drawing.Size(80, 22)
        Me.ceNeproknjizeno.TabIndex = 0
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.txtNapomena)
        Me.pnlSta.Controls.Add(Me.txtPartner)
        Me.pnlSta.Controls.Add(Me.ceProvizijaPosto)
        Me.pnlSta.Controls.Add(Me.ceIznos2)
        Me.pnlSta.Controls.Add(Me.ceProvizija)
        Me.pnlSta.Controls.Add(Me.ceIznos1)
        Me.pnlSta.Controls.Add(Me.LookUpValuta2)
        Me.pnlSta.Controls.Add(Me.LookUpValuta1)
        Me.pnlSta.Controls.Add(Me.lblProvizijaPosto)
        Me.pnlSta.Controls.Add(Me.txtDok)
        Me.pnlSta.Controls.Add(Me.txtBrojDok)
        Me.pnlSta.Controls.Add(Me.lblIznos2)
        Me.pnlSta.Controls.Add(Me.lblNapomena)
        Me.pnlSta.Controls.Add(Me.lblProvizija)
        Me.pnlSta.Controls.Add(Me.lblValuta2)
        Me.pnlSta.Controls.Add(Me.lblIznos1)
        Me.pnlSta.Controls.Add(Me.lblDok)
        Me.pnlSta.Controls.Add(Me.lblValuta1)
        Me.pnlSta.Controls.Add(Me.lblBrojDok)
        Me.pnlSta.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Controls.Add(Me.lblImePrezime)
        Me.pnlSta.Controls.Add(Me.deDatum)
        Me.pnlSta.Controls.Add(Me.txtImePrezime)
        Me.pnlSta.Controls.Add(Me.lblDatum)
        Me.pnlSta.Controls.Add(Me.lblPartner)
        Me.pnlSta.Location = New System.Drawing.Point(0, 1)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(888, 238)
        Me.pnlSta.TabIndex = 15
        Me.pnlSta.Visible = False
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(535, 115)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AcceptsReturn = False
        Me.txtNapomena.Properties.MaxLength = 100
        Me.txtNapomena.Size = New System.Drawing.Size(337, 50)
        Me.txtNapomena.TabIndex = 63
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(117, 20)
        Me.txtPartner.MenuManager = Me.BarManager1
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(140, 20)
        Me.txtPartner.TabIndex = 62
        '
        'ceProvizijaPosto
        '
        Me.ceProvizijaPosto.EnterMoveNextControl = True
        Me.ceProvizijaPosto.Location = New System.Drawing.Point(329, 145)
        Me.ceProvizijaPosto.Name = "ceProvizijaPosto"
        Me.ceProvizijaPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceProvizijaPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceProvizijaPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceProvizijaPosto.Properties.DisplayFormat.FormatString = "n6"
        Me.ceProvizijaPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProvizijaPosto.Properties.EditFormat.FormatString = "n6"
        Me.ceProvizijaPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProvizijaPosto.Properties.Mask.EditMask = "n6"
        Me.ceProvizijaPosto.Size = New System.Drawing.Size(100, 20)
        Me.ceProvizijaPosto.TabIndex = 61
        '
        'ceIznos2
        '
        Me.ceIznos2.EnterMoveNextControl = True
        Me.ceIznos2.Location = New System.Drawing.Point(329, 118)
        Me.ceIznos2.Name = "ceIznos2"
        Me.ceIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos2.Properties.DisplayFormat.FormatString = "n6"
        Me.ceIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos2.Properties.EditFormat.FormatString = "n6"
        Me.ceIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos2.Properties.Mask.EditMask = "n6"
        Me.ceIznos2.Size = New System.Drawing.Size(100, 20)
        Me.ceIznos2.TabIndex = 61
        '
        'ceProvizija
        '
        Me.ceProvizija.EnterMoveNextControl = True
        Me.ceProvizija.Location = New System.Drawing.Point(117, 145)
        Me.ceProvizija.Name = "ceProvizija"
        Me.ceProvizija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceProvizija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceProvizija.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceProvizija.Properties.DisplayFormat.FormatString = "n6"
        Me.ceProvizija.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProvizija.Properties.EditFormat.FormatString = "n6"
        Me.ceProvizija.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProvizija.Properties.Mask.EditMask = "n6"
        Me.ceProvizija.Size = New System.Drawing.Size(100, 20)
        Me.ceProvizija.TabIndex = 61
        '
        'ceIznos1
        '
        Me.ceIznos1.EnterMoveNextControl = True
        Me.ceIznos1.Location = New System.Drawing.Point(117, 118)
        Me.ceIznos1.MenuManager = Me.BarManager1
        Me.ceIznos1.Name = "ceIznos1"
        Me.ceIznos1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos1.Properties.DisplayFormat.FormatString = "n6"
        Me.ceIznos1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos1.Properties.EditFormat.FormatString = "n6"
        Me.ceIznos1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos1.Properties.Mask.EditMask = "n6"
        Me.ceIznos1.Size = New System.Drawing.Size(100, 20)
        Me.ceIznos1.TabIndex = 61
        '
        'LookUpValuta2
        '
        Me.LookUpValuta2.EnterMoveNextControl = True
        Me.LookUpValuta2.Location = New System.Drawing.Point(329, 81)
        Me.LookUpValuta2.Name = "LookUpValuta2"
        Me.LookUpValuta2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta2.Properties.DropDownRows = 10
        Me.LookUpValuta2.Properties.ImmediatePopup = True
        Me.LookUpValuta2.Properties.NullText = ""
        Me.LookUpValuta2.Properties.ShowFooter = False
        Me.LookUpValuta2.Properties.ShowHeader = False
        Me.LookUpValuta2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta2.Size = New System.Drawing.Size(100, 20)
        Me.LookUpValuta2.TabIndex = 60
        '
        'LookUpValuta1
        '
        Me.LookUpValuta1.EnterMoveNextControl = True
        Me.LookUpValuta1.Location = New System.Drawing.Point(117, 81)
        Me.LookUpValuta1.MenuManager = Me.BarManager1
        Me.LookUpValuta1.Name = "LookUpValuta1"
        Me.LookUpValuta1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta1.Properties.DropDownRows = 10
        Me.LookUpValuta1.Properties.ImmediatePopup = True
        Me.LookUpValuta1.Properties.NullText = ""
        Me.LookUpValuta1.Properties.ShowFooter = False
        Me.LookUpValuta1.Properties.ShowHeader = False
        Me.LookUpValuta1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta1.Size = New System.Drawing.Size(100, 20)
        Me.LookUpValuta1.TabIndex = 60
        '
        'lblProvizijaPosto
        '
        Me.lblProvizijaPosto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProvizijaPosto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblProvizijaPosto.Location = New System.Drawing.Point(240, 148)
        Me.lblProvizijaPosto.Name = "lblProvizijaPosto"
        Me.lblProvizijaPosto.Size = New System.Drawing.Size(77, 13)
        Me.lblProvizijaPosto.TabIndex = 13
        Me.lblProvizijaPosto.Text = "lblProvizijaPosto"
        '
        'txtDok
        '
        Me.txtDok.EnterMoveNextControl = True
        Me.txtDok.Location = New System.Drawing.Point(535, 81)
        Me.txtDok.Name = "txtDok"
        Me.txtDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDok.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDok.Properties.MaxLength = 4
        Me.txtDok.Size = New System.Drawing.Size(140, 20)
        Me.txtDok.TabIndex = 14
        '
        'txtBrojDok
        '
        Me.txtBrojDok.EnterMoveNextControl = True
        Me.txtBrojDok.Location = New System.Drawing.Point(535, 49)
        Me.txtBrojDok.Name = "txtBrojDok"
        Me.txtBrojDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojDok.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBrojDok.Properties.MaxLength = 4
        Me.txtBrojDok.Size = New System.Drawing.Size(140, 20)
        Me.txtBrojDok.TabIndex = 14
        '
        'lblIznos2
        '
        Me.lblIznos2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIznos2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIznos2.Location = New System.Drawing.Point(240, 121)
        Me.lblIznos2.Name = "lblIznos2"
        Me.lblIznos2.Size = New System.Drawing.Size(42, 13)
        Me.lblIznos2.TabIndex = 13
        Me.lblIznos2.Text = "lblIznos2"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(446, 118)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 13
        Me.lblNapomena.Text = "lblNapomena"
        '
        'lblProvizija
        '
        Me.lblProvizija.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProvizija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblProvizija.Location = New System.Drawing.Point(28, 148)
        Me.lblProvizija.Name = "lblProvizija"
        Me.lblProvizija.Size = New System.Drawing.Size(50, 13)
        Me.lblProvizija.TabIndex = 13
        Me.lblProvizija.Text = "lblProvizija"
        '
        'lblValuta2
        '
        Me.lblValuta2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblValuta2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValuta2.Location = New System.Drawing.Point(240, 84)
        Me.lblValuta2.Name = "lblValuta2"
        Me.lblValuta2.Size = New System.Drawing.Size(46, 13)
        Me.lblValuta2.TabIndex = 13
        Me.lblValuta2.Text = "lblValuta2"
        '
        'lblIznos1
        '
        Me.lblIznos1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIznos1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIznos1.Location = New System.Drawing.Point(28, 121)
        Me.lblIznos1.Name = "lblIznos1"
        Me.lblIznos1.Size = New System.Drawing.Size(42, 13)
        Me.lblIznos1.TabIndex = 13
        Me.lblIznos1.Text = "lblIznos1"
        '
        'lblDok
        '
        Me.lblDok.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDok.Location = New System.Drawing.Point(446, 84)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 13
        Me.lblDok.Text = "lblDok"
        '
        'lblValuta1
        '
        Me.lblValuta1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblValuta1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValuta1.Location = New System.Drawing.Point(28, 84)
        Me.lblValuta1.Name = "lblValuta1"
        Me.lblValuta1.Size = New System.Drawing.Size(46, 13)
        Me.lblValuta1.TabIndex = 13
        Me.lblValuta1.Text = "lblValuta1"
        '
        'lblBrojDok
        '
        Me.lblBrojDok.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojDok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBrojDok.Location = New System.Drawing.Point(446, 52)
        Me.lblBrojDok.Name = "lblBrojDok"
        Me.lblBrojDok.Size = New System.Drawing.Size(47, 13)
        Me.lblBrojDok.TabIndex = 13
        Me.lblBrojDok.Text = "lblBrojDok"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(666, 194)
        Me.btnSnimiSta.MenuManager = Me.BarManager1
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 59
        Me.btnSnimiSta.Text = "snimista"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(775, 194)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziSta.TabIndex = 55
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'lblImePrezime
        '
        Me.lblImePrezime.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblImePrezime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblImePrezime.Location = New System.Drawing.Point(446, 26)
        Me.lblImePrezime.Name = "lblImePrezime"
        Me.lblImePrezime.Size = New System.Drawing.Size(65, 13)
        Me.lblImePrezime.TabIndex = 10
        Me.lblImePrezime.Text = "lblImePrezime"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(117, 49)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(140, 20)
        Me.deDatum.TabIndex = 3
        '
        'txtImePrezime
        '
        Me.txtImePrezime.EnterMoveNextControl = True
        Me.txtImePrezime.Location = New System.Drawing.Point(535, 23)
        Me.txtImePrezime.Name = "txtImePrezime"
        Me.txtImePrezime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtImePrezime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtImePrezime.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImePrezime.Properties.MaxLength = 13
        Me.txtImePrezime.Size = New System.Drawing.Size(140, 20)
        Me.txtImePrezime.TabIndex = 11
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(28, 52)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(28, 23)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 0
        Me.lblPartner.Text = "lblPartner"
        '
        'pnlZag
        '
        Me.pnlZag.Controls.Add(Me.GCPolozi)
        Me.pnlZag.Controls.Add(Me.txtVN)
        Me.pnlZag.Controls.Add(Me.lblVN)
        Me.pnlZag.Controls.Add(Me.deDatNalog)
        Me.pnlZag.Controls.Add(Me.lblDatNalog)
        Me.pnlZag.Controls.Add(Me.txtNalog)
        Me.pnlZag.Controls.Add(Me.lblNalog)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(9, 1)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(885, 238)
        Me.pnlZag.TabIndex = 14
        Me.pnlZag.Visible = False
        '
        'GCPolozi
        '
        Me.GCPolozi.Location = New System.Drawing.Point(316, 15)
        Me.GCPolozi.MainView = Me.GVNacinPlacanja
        Me.GCPolozi.MenuManager = Me.BarManager1
        Me.GCPolozi.Name = "GCPolozi"
        Me.GCPolozi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.GCPolozi.Size = New System.Drawing.Size(548, 143)
        Me.GCPolozi.TabIndex = 17
        Me.GCPolozi.TabStop = False
        Me.GCPolozi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNacinPlacanja})
        '
        'GVNacinPlacanja
        '
        Me.GVNacinPlacanja.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEXP_ID, Me.colllEXZ_ID, Me.colEXP_IZNOS, Me.colEXP_VALUTA})
        Me.GVNacinPlacanja.GridControl = Me.GCPolozi
        Me.GVNacinPlacanja.Name = "GVNacinPlacanja"
        Me.GVNacinPlacanja.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVNacinPlacanja.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsCustomization.AllowFilter = False
        Me.GVNacinPlacanja.OptionsCustomization.AllowGroup = False
        Me.GVNacinPlacanja.OptionsNavigation.AutoFocusNewRow = True
        Me.GVNacinPlacanja.OptionsNavigation.UseTabKey = False
        Me.GVNacinPlacanja.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVNacinPlacanja.OptionsView.ShowGroupPanel = False
        Me.GVNacinPlacanja.ViewCaption = "mehaga"
        '
        'colEXP_ID
        '
        Me.colEXP_ID.Caption = "ID"
        Me.colEXP_ID.FieldName = "ID"
        Me.colEXP_ID.Name = "colEXP_ID"
        Me.colEXP_ID.OptionsColumn.AllowEdit = False
        Me.colEXP_ID.OptionsColumn.AllowFocus = False
        Me.colEXP_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colllEXZ_ID
        '
        Me.colllEXZ_ID.Caption = "ID"
        Me.colllEXZ_ID.FieldName = "ID"
        Me.colllEXZ_ID.Name = "colllEXZ_ID"
        Me.colllEXZ_ID.OptionsColumn.AllowEdit = False
        Me.colllEXZ_ID.OptionsColumn.AllowFocus = False
        '
        'colEXP_IZNOS
        '
        Me.colEXP_IZNOS.Caption = "IZNOS"
        Me.colEXP_IZNOS.FieldName = "IZNOS"
        Me.colEXP_IZNOS.Name = "colEXP_IZNOS"
        Me.colEXP_IZNOS.OptionsColumn.AllowEdit = False
        Me.colEXP_IZNOS.OptionsColumn.AllowFocus = False
        Me.colEXP_IZNOS.Visible = True
        Me.colEXP_IZNOS.VisibleIndex = 0
        '
        'colEXP_VALUTA
        '
        Me.colEXP_VALUTA.Caption = "VALUTA"
        Me.colEXP_VALUTA.FieldName = "VALUTA"
        Me.colEXP_VALUTA.Name = "colEXP_VALUTA"
        Me.colEXP_VALUTA.OptionsColumn.AllowEdit = False
        Me.colEXP_VALUTA.OptionsColumn.AllowFocus = False
        Me.colEXP_VALUTA.Visible = True
        Me.colEXP_VALUTA.VisibleIndex = 1
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'txtVN
        '
        Me.txtVN.EnterMoveNextControl = True
        Me.txtVN.Location = New System.Drawing.Point(134, 15)
        Me.txtVN.MenuManager = Me.BarManager1
        Me.txtVN.Name = "txtVN"
        Me.txtVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVN.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVN.Properties.MaxLength = 4
        Me.txtVN.Size = New System.Drawing.Size(159, 20)
        Me.txtVN.TabIndex = 14
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVN.Location = New System.Drawing.Point(16, 18)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(23, 13)
        Me.lblVN.TabIndex = 13
        Me.lblVN.Text = "lblVN"
        '
        'deDatNalog
        '
        Me.deDatNalog.EditValue = Nothing
        Me.deDatNalog.EnterMoveNextControl = True
        Me.deDatNalog.Location = New System.Drawing.Point(134, 138)
        Me.deDatNalog.MenuManager = Me.BarManager1
        Me.deDatNalog.Name = "deDatNalog"
        Me.deDatNalog.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatNalog.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatNalog.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatNalog.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatNalog.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatNalog.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatNalog.Properties.Mask.EditMask = ""
        Me.deDatNalog.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatNalog.Size = New System.Drawing.Size(159, 20)
        Me.deDatNalog.TabIndex = 16
        '
        'lblDatNalog
        '
        Me.lblDatNalog.Location = New System.Drawing.Point(16, 141)
        Me.lblDatNalog.Name = "lblDatNalog"
        Me.lblDatNalog.Size = New System.Drawing.Size(54, 13)
        Me.lblDatNalog.TabIndex = 18
        Me.lblDatNalog.Text = "lblDatNalog"
        '
        'txtNalog
        '
        Me.txtNalog.EnterMoveNextControl = True
        Me.txtNalog.Location = New System.Drawing.Point(134, 112)
        Me.txtNalog.MenuManager = Me.BarManager1
        Me.txtNalog.Name = "txtNalog"
        Me.txtNalog.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNalog.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNalog.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNalog.Properties.MaxLength = 13
        Me.txtNalog.Size = New System.Drawing.Size(159, 20)
        Me.txtNalog.TabIndex = 15
        '
        'lblNalog
        '
        Me.lblNalog.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNalog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNalog.Location = New System.Drawing.Point(16, 115)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Size = New System.Drawing.Size(37, 13)
        Me.lblNalog.TabIndex = 10
        Me.lblNalog.Text = "lblNalog"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(761, 196)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 19
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(651, 196)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 18
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 1
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayout.Controls.Add(Me.SCC, 0, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(894, 645)
        Me.TableLayout.TabIndex = 13
        '
        'ExOfficeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(895, 646)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(910, 684)
        Me.Name = "ExOfficeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureForm"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.ceProknjizeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNeproknjizeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        Me.pnlSta.PerformLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceProvizijaPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceProvizija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImePrezime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.GCPolozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatNalog.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlDole As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnIzmjeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnServisPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colEXZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceProknjizeno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceNeproknjizeno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPopis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlZag As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtkaziZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlSta As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtkaziSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatNalog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPolozi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVNacinPlacanja As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEXP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepNacinPlacanja As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepIznosUplate As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServisKreiranjeStornoFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSnimiSta As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnSnimiStaZatvori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKopiranjeDokumenata As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpValuta1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtBrojDok As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblValuta1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImePrezime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtImePrezime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznos1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceProvizijaPosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceIznos2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceProvizija As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpValuta2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblProvizijaPosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIznos2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProvizija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValuta2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colEXZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collEXZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_VALUTA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_VALUTA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_IZNOS1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_IZNOS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_PROVIZIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_PROVIZIJAPOSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_IMEPREZIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_BROJDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXS_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colllEXZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXP_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXP_VALUTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDok As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
End Class
