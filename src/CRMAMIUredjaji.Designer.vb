<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMAMIUredjaji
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMAMIUredjaji))
        Me.GCUredjaji = New DevExpress.XtraGrid.GridControl()
        Me.gvUredjaji = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAMI_ANDROIDID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMI_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMI_PRVAPRIJAVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMI_ZADNJAPRIJAVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMI_KORISNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.crdP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ISZABRANJENEFAKTURE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.lblUkupno = New DevExpress.XtraEditors.LabelControl()
        Me.gcUredjaj = New DevExpress.XtraEditors.GroupControl()
        Me.lblPoruka = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtKorisnik = New DevExpress.XtraEditors.TextEdit()
        Me.lblKorisnik = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtAndroidID = New DevExpress.XtraEditors.TextEdit()
        Me.lblAndroidID = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.GCUredjaji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUredjaji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcUredjaj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcUredjaj.SuspendLayout()
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAndroidID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCUredjaji
        '
        Me.GCUredjaji.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCUredjaji.Location = New System.Drawing.Point(12, 74)
        Me.GCUredjaji.MainView = Me.gvUredjaji
        Me.GCUredjaji.Name = "GCUredjaji"
        Me.GCUredjaji.Size = New System.Drawing.Size(784, 341)
        Me.GCUredjaji.TabIndex = 0
        Me.GCUredjaji.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUredjaji, Me.CardView})
        '
        'gvUredjaji
        '
        Me.gvUredjaji.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAMI_ANDROIDID, Me.colAMI_NAZIV, Me.colAMI_PRVAPRIJAVA, Me.colAMI_ZADNJAPRIJAVA, Me.colAMI_KORISNIK})
        Me.gvUredjaji.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvUredjaji.GridControl = Me.GCUredjaji
        Me.gvUredjaji.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.gvUredjaji.Name = "gvUredjaji"
        Me.gvUredjaji.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvUredjaji.OptionsLayout.StoreAllOptions = True
        Me.gvUredjaji.OptionsLayout.StoreAppearance = True
        Me.gvUredjaji.OptionsNavigation.UseTabKey = False
        Me.gvUredjaji.OptionsView.ShowAutoFilterRow = True
        Me.gvUredjaji.OptionsView.ShowGroupPanel = False
        Me.gvUredjaji.OptionsView.ShowIndicator = False
        Me.gvUredjaji.ViewCaption = "Posjete i kreiranje dokumenata"
        '
        'colAMI_ANDROIDID
        '
        Me.colAMI_ANDROIDID.FieldName = "AMI_ANDROIDID"
        Me.colAMI_ANDROIDID.Name = "colAMI_ANDROIDID"
        Me.colAMI_ANDROIDID.OptionsColumn.AllowEdit = False
        Me.colAMI_ANDROIDID.OptionsColumn.AllowFocus = False
        Me.colAMI_ANDROIDID.Visible = True
        Me.colAMI_ANDROIDID.VisibleIndex = 0
        Me.colAMI_ANDROIDID.Width = 230
        '
        'colAMI_NAZIV
        '
        Me.colAMI_NAZIV.Caption = "Naziv"
        Me.colAMI_NAZIV.FieldName = "AMI_NAZIV"
        Me.colAMI_NAZIV.Name = "colAMI_NAZIV"
        Me.colAMI_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAMI_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAMI_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAMI_NAZIV.Visible = True
        Me.colAMI_NAZIV.VisibleIndex = 1
        Me.colAMI_NAZIV.Width = 136
        '
        'colAMI_PRVAPRIJAVA
        '
        Me.colAMI_PRVAPRIJAVA.Caption = "Prva prijava"
        Me.colAMI_PRVAPRIJAVA.DisplayFormat.FormatString = "d"
        Me.colAMI_PRVAPRIJAVA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAMI_PRVAPRIJAVA.FieldName = "AMI_PRVAPRIJAVA"
        Me.colAMI_PRVAPRIJAVA.Name = "colAMI_PRVAPRIJAVA"
        Me.colAMI_PRVAPRIJAVA.OptionsColumn.AllowEdit = False
        Me.colAMI_PRVAPRIJAVA.OptionsColumn.AllowFocus = False
        Me.colAMI_PRVAPRIJAVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAMI_PRVAPRIJAVA.Visible = True
        Me.colAMI_PRVAPRIJAVA.VisibleIndex = 2
        Me.colAMI_PRVAPRIJAVA.Width = 136
        '
        'colAMI_ZADNJAPRIJAVA
        '
        Me.colAMI_ZADNJAPRIJAVA.Caption = "Zadnja prijava"
        Me.colAMI_ZADNJAPRIJAVA.DisplayFormat.FormatString = "d"
        Me.colAMI_ZADNJAPRIJAVA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAMI_ZADNJAPRIJAVA.FieldName = "AMI_ZADNJAPRIJAVA"
        Me.colAMI_ZADNJAPRIJAVA.Name = "colAMI_ZADNJAPRIJAVA"
        Me.colAMI_ZADNJAPRIJAVA.OptionsColumn.AllowEdit = False
        Me.colAMI_ZADNJAPRIJAVA.OptionsColumn.AllowFocus = False
        Me.colAMI_ZADNJAPRIJAVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAMI_ZADNJAPRIJAVA.Visible = True
        Me.colAMI_ZADNJAPRIJAVA.VisibleIndex = 3
        Me.colAMI_ZADNJAPRIJAVA.Width = 136
        '
        'colAMI_KORISNIK
        '
        Me.colAMI_KORISNIK.Caption = "Pridruženi korisnik"
        Me.colAMI_KORISNIK.FieldName = "AMI_KORISNIK"
        Me.colAMI_KORISNIK.Name = "colAMI_KORISNIK"
        Me.colAMI_KORISNIK.OptionsColumn.AllowEdit = False
        Me.colAMI_KORISNIK.OptionsColumn.AllowFocus = False
        Me.colAMI_KORISNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAMI_KORISNIK.Visible = True
        Me.colAMI_KORISNIK.VisibleIndex = 4
        Me.colAMI_KORISNIK.Width = 144
        '
        'CardView
        '
        Me.CardView.CardCaptionFormat = "{2}"
        Me.CardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.crdP_SIFRA, Me.crdP_NAZIV, Me.crdG_GRADIME, Me.crdP_TEL, Me.crdP_FAX, Me.crdP_MOB, Me.crdP_TIP, Me.crdP_TIPNAZIV, Me.crdP_TIPPARTNERA, Me.crdDrzavaPartnera, Me.crdP_PDVKNJIGAKIF, Me.crdP_PDVKNJIGAKUF, Me.crdP_USISTEMUPDV, Me.crdP_UPOZORENJE, Me.crdP_ULICA, Me.crdP_ZIP, Me.crdP_PIB_LK, Me.crdP_JIB, Me.crdP_ISZABRANJENEFAKTURE})
        Me.CardView.GridControl = Me.GCUredjaji
        Me.CardView.Name = "CardView"
        Me.CardView.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView.OptionsBehavior.Editable = False
        Me.CardView.OptionsBehavior.FieldAutoHeight = True
        Me.CardView.OptionsView.ShowCardExpandButton = False
        Me.CardView.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'crdP_SIFRA
        '
        Me.crdP_SIFRA.FieldName = "P_SIFRA"
        Me.crdP_SIFRA.Name = "crdP_SIFRA"
        Me.crdP_SIFRA.OptionsColumn.AllowEdit = False
        Me.crdP_SIFRA.OptionsColumn.AllowFocus = False
        Me.crdP_SIFRA.Visible = True
        Me.crdP_SIFRA.VisibleIndex = 0
        '
        'crdP_NAZIV
        '
        Me.crdP_NAZIV.FieldName = "P_NAZIV"
        Me.crdP_NAZIV.Name = "crdP_NAZIV"
        Me.crdP_NAZIV.OptionsColumn.AllowEdit = False
        Me.crdP_NAZIV.OptionsColumn.AllowFocus = False
        Me.crdP_NAZIV.Visible = True
        Me.crdP_NAZIV.VisibleIndex = 1
        '
        'crdG_GRADIME
        '
        Me.crdG_GRADIME.FieldName = "G_GRADIME"
        Me.crdG_GRADIME.Name = "crdG_GRADIME"
        Me.crdG_GRADIME.OptionsColumn.AllowEdit = False
        Me.crdG_GRADIME.OptionsColumn.AllowFocus = False
        Me.crdG_GRADIME.Visible = True
        Me.crdG_GRADIME.VisibleIndex = 2
        '
        'crdP_TEL
        '
        Me.crdP_TEL.FieldName = "P_TEL"
        Me.crdP_TEL.Name = "crdP_TEL"
        Me.crdP_TEL.OptionsColumn.AllowEdit = False
        Me.crdP_TEL.OptionsColumn.AllowFocus = False
        Me.crdP_TEL.Visible = True
        Me.crdP_TEL.VisibleIndex = 3
        '
        'crdP_FAX
        '
        Me.crdP_FAX.FieldName = "P_FAX"
        Me.crdP_FAX.Name = "crdP_FAX"
        Me.crdP_FAX.OptionsColumn.AllowEdit = False
        Me.crdP_FAX.OptionsColumn.AllowFocus = False
        Me.crdP_FAX.Visible = True
        Me.crdP_FAX.VisibleIndex = 4
        '
        'crdP_MOB
        '
        Me.crdP_MOB.FieldName = "P_MOB"
        Me.crdP_MOB.Name = "crdP_MOB"
        Me.crdP_MOB.OptionsColumn.AllowEdit = False
        Me.crdP_MOB.OptionsColumn.AllowFocus = False
        Me.crdP_MOB.Visible = True
        Me.crdP_MOB.VisibleIndex = 5
        '
        'crdP_TIP
        '
        Me.crdP_TIP.FieldName = "P_TIP"
        Me.crdP_TIP.Name = "crdP_TIP"
        Me.crdP_TIP.OptionsColumn.AllowEdit = False
        Me.crdP_TIP.OptionsColumn.AllowFocus = False
        '
        'crdP_TIPNAZIV
        '
        Me.crdP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.crdP_TIPNAZIV.Name = "crdP_TIPNAZIV"
        Me.crdP_TIPNAZIV.Visible = True
        Me.crdP_TIPNAZIV.VisibleIndex = 6
        '
        'crdP_TIPPARTNERA
        '
        Me.crdP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.Name = "crdP_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.crdP_TIPPARTNERA.Visible = True
        Me.crdP_TIPPARTNERA.VisibleIndex = 7
        '
        'crdDrzavaPartnera
        '
        Me.crdDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.crdDrzavaPartnera.Name = "crdDrzavaPartnera"
        Me.crdDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.crdDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.crdDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKIF
        '
        Me.crdP_PDVKNJIGAKIF.FieldName = "P_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.Name = "crdP_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKUF
        '
        Me.crdP_PDVKNJIGAKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.Name = "crdP_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_USISTEMUPDV
        '
        Me.crdP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.Name = "crdP_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowEdit = False
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowFocus = False
        Me.crdP_USISTEMUPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_UPOZORENJE
        '
        Me.crdP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.crdP_UPOZORENJE.Name = "crdP_UPOZORENJE"
        Me.crdP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.crdP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.crdP_UPOZORENJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ULICA
        '
        Me.crdP_ULICA.FieldName = "P_ULICA"
        Me.crdP_ULICA.Name = "crdP_ULICA"
        Me.crdP_ULICA.OptionsColumn.AllowEdit = False
        Me.crdP_ULICA.OptionsColumn.AllowFocus = False
        Me.crdP_ULICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ZIP
        '
        Me.crdP_ZIP.FieldName = "P_ZIP"
        Me.crdP_ZIP.Name = "crdP_ZIP"
        Me.crdP_ZIP.OptionsColumn.AllowEdit = False
        Me.crdP_ZIP.OptionsColumn.AllowFocus = False
        Me.crdP_ZIP.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PIB_LK
        '
        Me.crdP_PIB_LK.FieldName = "P_PIB_LK"
        Me.crdP_PIB_LK.Name = "crdP_PIB_LK"
        Me.crdP_PIB_LK.OptionsColumn.AllowEdit = False
        Me.crdP_PIB_LK.OptionsColumn.AllowFocus = False
        Me.crdP_PIB_LK.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_JIB
        '
        Me.crdP_JIB.FieldName = "P_JIB"
        Me.crdP_JIB.Name = "crdP_JIB"
        Me.crdP_JIB.OptionsColumn.AllowEdit = False
        Me.crdP_JIB.OptionsColumn.AllowFocus = False
        Me.crdP_JIB.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ISZABRANJENEFAKTURE
        '
        Me.crdP_ISZABRANJENEFAKTURE.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.Name = "crdP_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowEdit = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowFocus = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnZatvori
        '
        Me.btnZatvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZatvori.Location = New System.Drawing.Point(12, 421)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(96, 31)
        Me.btnZatvori.TabIndex = 1
        Me.btnZatvori.Text = "zatvori"
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 100, 0)
        Me.lblTIP.Size = New System.Drawing.Size(806, 69)
        Me.lblTIP.TabIndex = 2
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na No" &
    "vi. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kon" &
    "tni plan kliknite na Print."
        '
        'lblUkupno
        '
        Me.lblUkupno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUkupno.Location = New System.Drawing.Point(129, 430)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(46, 13)
        Me.lblUkupno.TabIndex = 3
        Me.lblUkupno.Text = "lblUkupno"
        '
        'gcUredjaj
        '
        Me.gcUredjaj.Controls.Add(Me.lblPoruka)
        Me.gcUredjaj.Controls.Add(Me.btnSnimi)
        Me.gcUredjaj.Controls.Add(Me.btnClose)
        Me.gcUredjaj.Controls.Add(Me.txtKorisnik)
        Me.gcUredjaj.Controls.Add(Me.lblKorisnik)
        Me.gcUredjaj.Controls.Add(Me.txtNaziv)
        Me.gcUredjaj.Controls.Add(Me.lblNaziv)
        Me.gcUredjaj.Controls.Add(Me.txtAndroidID)
        Me.gcUredjaj.Controls.Add(Me.lblAndroidID)
        Me.gcUredjaj.Location = New System.Drawing.Point(200, 140)
        Me.gcUredjaj.Name = "gcUredjaj"
        Me.gcUredjaj.Size = New System.Drawing.Size(377, 251)
        Me.gcUredjaj.TabIndex = 4
        Me.gcUredjaj.Text = "AMI"
        Me.gcUredjaj.Visible = False
        '
        'lblPoruka
        '
        Me.lblPoruka.Location = New System.Drawing.Point(108, 152)
        Me.lblPoruka.Name = "lblPoruka"
        Me.lblPoruka.Size = New System.Drawing.Size(43, 13)
        Me.lblPoruka.TabIndex = 8
        Me.lblPoruka.Text = "lblPoruka"
        Me.lblPoruka.Visible = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(276, 215)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 31)
        Me.btnSnimi.TabIndex = 6
        Me.btnSnimi.Text = "snimi"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(5, 215)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 31)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "otkazi"
        '
        'txtKorisnik
        '
        Me.txtKorisnik.EnterMoveNextControl = True
        Me.txtKorisnik.Location = New System.Drawing.Point(108, 109)
        Me.txtKorisnik.Name = "txtKorisnik"
        Me.txtKorisnik.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKorisnik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKorisnik.Size = New System.Drawing.Size(240, 20)
        Me.txtKorisnik.TabIndex = 5
        '
        'lblKorisnik
        '
        Me.lblKorisnik.Location = New System.Drawing.Point(25, 112)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Size = New System.Drawing.Size(46, 13)
        Me.lblKorisnik.TabIndex = 4
        Me.lblKorisnik.Text = "lblKorisnik"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(108, 74)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Size = New System.Drawing.Size(240, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(25, 77)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtAndroidID
        '
        Me.txtAndroidID.EnterMoveNextControl = True
        Me.txtAndroidID.Location = New System.Drawing.Point(108, 39)
        Me.txtAndroidID.Name = "txtAndroidID"
        Me.txtAndroidID.Properties.ReadOnly = True
        Me.txtAndroidID.Size = New System.Drawing.Size(240, 20)
        Me.txtAndroidID.TabIndex = 1
        '
        'lblAndroidID
        '
        Me.lblAndroidID.Location = New System.Drawing.Point(25, 42)
        Me.lblAndroidID.Name = "lblAndroidID"
        Me.lblAndroidID.Size = New System.Drawing.Size(58, 13)
        Me.lblAndroidID.TabIndex = 0
        Me.lblAndroidID.Text = "lblAndroidID"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(738, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 12
        '
        'CRMAMIUredjaji
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 464)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.gcUredjaj)
        Me.Controls.Add(Me.lblUkupno)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.GCUredjaji)
        Me.IconOptions.Icon = CType(resources.GetObject("CRMAMIUredjaji.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMAMIUredjaji"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AMI"
        CType(Me.GCUredjaji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUredjaji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcUredjaj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcUredjaj.ResumeLayout(False)
        Me.gcUredjaj.PerformLayout()
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAndroidID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCUredjaji As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUredjaji As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CardView As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents crdP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_FAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_MOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdDrzavaPartnera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_USISTEMUPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_UPOZORENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ULICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PIB_LK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_JIB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ISZABRANJENEFAKTURE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMI_ANDROIDID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMI_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMI_PRVAPRIJAVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMI_ZADNJAPRIJAVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMI_KORISNIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUkupno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcUredjaj As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKorisnik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKorisnik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAndroidID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAndroidID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPoruka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
End Class
