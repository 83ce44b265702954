Partial Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.seBroj = New DevExpress.XtraEditors.SpinEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.GCRez = New DevExpress.XtraEditors.GroupControl()
        Me.btnCopyRez = New DevExpress.XtraEditors.SimpleButton()
        Me.teDoRez = New DevExpress.XtraEditors.TimeEdit()
        Me.teOdRez = New DevExpress.XtraEditors.TimeEdit()
        Me.teDatum = New DevExpress.XtraEditors.TimeEdit()
        Me.txtNapomenaRez = New DevExpress.XtraEditors.MemoEdit()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.seKol = New DevExpress.XtraEditors.SpinEdit()
        Me.ceConfirmation = New DevExpress.XtraEditors.CheckEdit()
        Me.lblDoRez = New DevExpress.XtraEditors.LabelControl()
        Me.deDoRez = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdRez = New DevExpress.XtraEditors.LabelControl()
        Me.deOdRez = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GCSoba = New DevExpress.XtraEditors.GroupControl()
        Me.ceCanceled = New DevExpress.XtraEditors.CheckEdit()
        Me.btnExtraUsluge = New DevExpress.XtraEditors.SimpleButton()
        Me.txtExtraUsluge = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSoba = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSoba = New DevExpress.XtraEditors.LabelControl()
        Me.gboSoba = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cosVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cosDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cosSOB_TIPID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cosSOB_KATEGORIJAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblExtraUsluge = New DevExpress.XtraEditors.LabelControl()
        Me.lblPocenjeSa = New DevExpress.XtraEditors.LabelControl()
        Me.cboPocinjeSa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceCijenaPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.btnTipKatManager = New DevExpress.XtraEditors.SimpleButton()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.gboUsluga = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gboUslugaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cocVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocTIPNIZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocTIPFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocKATNIZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocKATFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblKat = New DevExpress.XtraEditors.LabelControl()
        Me.cboKat = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.cboTip = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCGost = New DevExpress.XtraEditors.GroupControl()
        Me.lblRodjenje = New DevExpress.XtraEditors.LabelControl()
        Me.txtMjestoRod = New DevExpress.XtraEditors.TextEdit()
        Me.deDatRod = New DevExpress.XtraEditors.DateEdit()
        Me.cboSpol = New DevExpress.XtraEditors.LookUpEdit()
        Me.deDatumDokumenta = New DevExpress.XtraEditors.DateEdit()
        Me.lblDjete = New DevExpress.XtraEditors.LabelControl()
        Me.seDjete = New DevExpress.XtraEditors.SpinEdit()
        Me.btnMaster = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDrzava = New DevExpress.XtraEditors.LabelControl()
        Me.lblAdresa = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdresa = New DevExpress.XtraEditors.TextEdit()
        Me.lblGostIme = New DevExpress.XtraEditors.LabelControl()
        Me.txtOsobaIme = New DevExpress.XtraEditors.TextEdit()
        Me.ceCheckIn = New DevExpress.XtraEditors.CheckEdit()
        Me.teDoBor = New DevExpress.XtraEditors.TimeEdit()
        Me.teOdBor = New DevExpress.XtraEditors.TimeEdit()
        Me.ceCheckOut = New DevExpress.XtraEditors.CheckEdit()
        Me.cePomocniKrevet = New DevExpress.XtraEditors.CheckEdit()
        Me.lblBrojDokumenta = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojDokumenta = New DevExpress.XtraEditors.TextEdit()
        Me.lblVrstaDokumenta = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaDokumenta = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDoBor = New DevExpress.XtraEditors.LabelControl()
        Me.deDoBor = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdBor = New DevExpress.XtraEditors.LabelControl()
        Me.deOdBor = New DevExpress.XtraEditors.DateEdit()
        Me.btnGost = New DevExpress.XtraEditors.SimpleButton()
        Me.lblGost = New DevExpress.XtraEditors.LabelControl()
        Me.gboGost = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cogP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cogP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cogP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cogP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cogP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboDrzava = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCGrupe = New DevExpress.XtraEditors.GroupControl()
        Me.cboDugujePotrazuje = New DevExpress.XtraEditors.LookUpEdit()
        Me.gboAgencija = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coa_P_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coaP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coaP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coaP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coaP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblAgencijaDugPot = New DevExpress.XtraEditors.LabelControl()
        Me.btnAgencija = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFirma = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDogadjaj = New DevExpress.XtraEditors.SimpleButton()
        Me.lblRefNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblAgencija = New DevExpress.XtraEditors.LabelControl()
        Me.lblFirma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDogadjaj = New DevExpress.XtraEditors.LabelControl()
        Me.gboFirma = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cofP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cofP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cofP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cofP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gboDogadjaj = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCInfo = New DevExpress.XtraEditors.GroupControl()
        Me.btnSaldo = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.btnFolio = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInfo = New DevExpress.XtraEditors.TextEdit()
        Me.btnHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNewCopy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVauchers = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveNext = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRez, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCRez.SuspendLayout()
        CType(Me.teDoRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teOdRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomenaRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceConfirmation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoRez.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdRez.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSoba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCSoba.SuspendLayout()
        CType(Me.ceCanceled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtraUsluge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboSoba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPocinjeSa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboUslugaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCGost.SuspendLayout()
        CType(Me.txtMjestoRod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatRod.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatRod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSpol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seDjete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOsobaIme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teDoBor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teOdBor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCheckOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePomocniKrevet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoBor.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoBor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdBor.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdBor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboGost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDrzava.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCGrupe.SuspendLayout()
        CType(Me.cboDugujePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboAgencija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboFirma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboDogadjaj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCInfo.SuspendLayout()
        CType(Me.txtInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'seBroj
        '
        Me.seBroj.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seBroj.Enabled = False
        Me.seBroj.EnterMoveNextControl = True
        Me.seBroj.Location = New System.Drawing.Point(219, 25)
        Me.seBroj.Name = "seBroj"
        Me.seBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seBroj.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seBroj.Properties.DisplayFormat.FormatString = "n0"
        Me.seBroj.Properties.EditFormat.FormatString = "n0"
        Me.seBroj.Properties.Mask.EditMask = "n0"
        Me.seBroj.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.seBroj.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seBroj.Size = New System.Drawing.Size(100, 20)
        Me.seBroj.TabIndex = 0
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(5, 28)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 1
        Me.lblBroj.Text = "lblBroj"
        '
        'GCRez
        '
        Me.GCRez.Controls.Add(Me.btnCopyRez)
        Me.GCRez.Controls.Add(Me.teDoRez)
        Me.GCRez.Controls.Add(Me.teOdRez)
        Me.GCRez.Controls.Add(Me.teDatum)
        Me.GCRez.Controls.Add(Me.txtNapomenaRez)
        Me.GCRez.Controls.Add(Me.lblKol)
        Me.GCRez.Controls.Add(Me.seKol)
        Me.GCRez.Controls.Add(Me.ceConfirmation)
        Me.GCRez.Controls.Add(Me.lblDoRez)
        Me.GCRez.Controls.Add(Me.deDoRez)
        Me.GCRez.Controls.Add(Me.lblOdRez)
        Me.GCRez.Controls.Add(Me.deOdRez)
        Me.GCRez.Controls.Add(Me.lblDatum)
        Me.GCRez.Controls.Add(Me.deDatum)
        Me.GCRez.Controls.Add(Me.seBroj)
        Me.GCRez.Controls.Add(Me.lblBroj)
        Me.GCRez.Location = New System.Drawing.Point(12, 12)
        Me.GCRez.Name = "GCRez"
        Me.GCRez.Size = New System.Drawing.Size(324, 213)
        Me.GCRez.TabIndex = 2
        Me.GCRez.Text = "GCRez"
        '
        'btnCopyRez
        '
        Me.btnCopyRez.Location = New System.Drawing.Point(193, 130)
        Me.btnCopyRez.Name = "btnCopyRez"
        Me.btnCopyRez.Size = New System.Drawing.Size(19, 20)
        Me.btnCopyRez.TabIndex = 50
        Me.btnCopyRez.TabStop = False
        Me.btnCopyRez.Text = "..."
        Me.btnCopyRez.Visible = False
        '
        'teDoRez
        '
        Me.teDoRez.EditValue = New Date(2010, 11, 22, 0, 0, 0, 0)
        Me.teDoRez.EnterMoveNextControl = True
        Me.teDoRez.Location = New System.Drawing.Point(218, 104)
        Me.teDoRez.Name = "teDoRez"
        Me.teDoRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teDoRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teDoRez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teDoRez.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.teDoRez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDoRez.Properties.EditFormat.FormatString = "HH:mm"
        Me.teDoRez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDoRez.Properties.Mask.EditMask = "HH:mm"
        Me.teDoRez.Size = New System.Drawing.Size(100, 20)
        Me.teDoRez.TabIndex = 6
        '
        'teOdRez
        '
        Me.teOdRez.EditValue = New Date(2010, 11, 22, 0, 0, 0, 0)
        Me.teOdRez.EnterMoveNextControl = True
        Me.teOdRez.Location = New System.Drawing.Point(218, 78)
        Me.teOdRez.Name = "teOdRez"
        Me.teOdRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teOdRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teOdRez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teOdRez.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.teOdRez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teOdRez.Properties.EditFormat.FormatString = "HH:mm"
        Me.teOdRez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teOdRez.Properties.Mask.EditMask = "HH:mm"
        Me.teOdRez.Size = New System.Drawing.Size(100, 20)
        Me.teOdRez.TabIndex = 4
        '
        'teDatum
        '
        Me.teDatum.EditValue = New Date(CType(0, Long))
        Me.teDatum.EnterMoveNextControl = True
        Me.teDatum.Location = New System.Drawing.Point(219, 52)
        Me.teDatum.Name = "teDatum"
        Me.teDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teDatum.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.teDatum.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDatum.Properties.EditFormat.FormatString = "HH:mm"
        Me.teDatum.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDatum.Properties.Mask.EditMask = "HH:mm"
        Me.teDatum.Size = New System.Drawing.Size(100, 20)
        Me.teDatum.TabIndex = 2
        '
        'txtNapomenaRez
        '
        Me.txtNapomenaRez.EnterMoveNextControl = True
        Me.txtNapomenaRez.Location = New System.Drawing.Point(5, 158)
        Me.txtNapomenaRez.Name = "txtNapomenaRez"
        Me.txtNapomenaRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomenaRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomenaRez.Size = New System.Drawing.Size(314, 47)
        Me.txtNapomenaRez.TabIndex = 8
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(5, 133)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 13
        Me.lblKol.Text = "lblKol"
        '
        'seKol
        '
        Me.seKol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.EnterMoveNextControl = True
        Me.seKol.Location = New System.Drawing.Point(219, 130)
        Me.seKol.Name = "seKol"
        Me.seKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seKol.Properties.DisplayFormat.FormatString = "n0"
        Me.seKol.Properties.EditFormat.FormatString = "n0"
        Me.seKol.Properties.Mask.EditMask = "n0"
        Me.seKol.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.seKol.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.Size = New System.Drawing.Size(100, 20)
        Me.seKol.TabIndex = 7
        '
        'ceConfirmation
        '
        Me.ceConfirmation.Location = New System.Drawing.Point(216, 2)
        Me.ceConfirmation.Name = "ceConfirmation"
        Me.ceConfirmation.Properties.Caption = "ceConfirmation"
        Me.ceConfirmation.Size = New System.Drawing.Size(100, 19)
        Me.ceConfirmation.TabIndex = 11
        Me.ceConfirmation.TabStop = False
        '
        'lblDoRez
        '
        Me.lblDoRez.Location = New System.Drawing.Point(5, 107)
        Me.lblDoRez.Name = "lblDoRez"
        Me.lblDoRez.Size = New System.Drawing.Size(41, 13)
        Me.lblDoRez.TabIndex = 10
        Me.lblDoRez.Text = "lblDoRez"
        '
        'deDoRez
        '
        Me.deDoRez.EditValue = Nothing
        Me.deDoRez.EnterMoveNextControl = True
        Me.deDoRez.Location = New System.Drawing.Point(112, 104)
        Me.deDoRez.Name = "deDoRez"
        Me.deDoRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoRez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoRez.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoRez.Properties.Mask.EditMask = ""
        Me.deDoRez.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoRez.Size = New System.Drawing.Size(100, 20)
        Me.deDoRez.TabIndex = 5
        '
        'lblOdRez
        '
        Me.lblOdRez.Location = New System.Drawing.Point(5, 81)
        Me.lblOdRez.Name = "lblOdRez"
        Me.lblOdRez.Size = New System.Drawing.Size(42, 13)
        Me.lblOdRez.TabIndex = 7
        Me.lblOdRez.Text = "lblOdRez"
        '
        'deOdRez
        '
        Me.deOdRez.EditValue = Nothing
        Me.deOdRez.EnterMoveNextControl = True
        Me.deOdRez.Location = New System.Drawing.Point(112, 78)
        Me.deOdRez.Name = "deOdRez"
        Me.deOdRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdRez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdRez.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdRez.Properties.Mask.EditMask = ""
        Me.deOdRez.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdRez.Size = New System.Drawing.Size(100, 20)
        Me.deOdRez.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(5, 55)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 4
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(112, 52)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(100, 20)
        Me.deDatum.TabIndex = 1
        '
        'GCSoba
        '
        Me.GCSoba.Controls.Add(Me.ceCanceled)
        Me.GCSoba.Controls.Add(Me.btnExtraUsluge)
        Me.GCSoba.Controls.Add(Me.txtExtraUsluge)
        Me.GCSoba.Controls.Add(Me.btnSoba)
        Me.GCSoba.Controls.Add(Me.lblSoba)
        Me.GCSoba.Controls.Add(Me.gboSoba)
        Me.GCSoba.Controls.Add(Me.lblExtraUsluge)
        Me.GCSoba.Controls.Add(Me.lblPocenjeSa)
        Me.GCSoba.Controls.Add(Me.cboPocinjeSa)
        Me.GCSoba.Controls.Add(Me.ceCijenaPopust)
        Me.GCSoba.Controls.Add(Me.cePopustPos)
        Me.GCSoba.Controls.Add(Me.lblCijena)
        Me.GCSoba.Controls.Add(Me.ceCijena)
        Me.GCSoba.Controls.Add(Me.btnTipKatManager)
        Me.GCSoba.Controls.Add(Me.lblUsluga)
        Me.GCSoba.Controls.Add(Me.gboUsluga)
        Me.GCSoba.Controls.Add(Me.lblKat)
        Me.GCSoba.Controls.Add(Me.cboKat)
        Me.GCSoba.Controls.Add(Me.lblTip)
        Me.GCSoba.Controls.Add(Me.cboTip)
        Me.GCSoba.Location = New System.Drawing.Point(351, 12)
        Me.GCSoba.Name = "GCSoba"
        Me.GCSoba.Size = New System.Drawing.Size(421, 296)
        Me.GCSoba.TabIndex = 3
        Me.GCSoba.Text = "GCSoba"
        '
        'ceCanceled
        '
        Me.ceCanceled.Location = New System.Drawing.Point(316, 2)
        Me.ceCanceled.Name = "ceCanceled"
        Me.ceCanceled.Properties.Caption = "ceCanceled"
        Me.ceCanceled.Size = New System.Drawing.Size(100, 19)
        Me.ceCanceled.TabIndex = 45
        Me.ceCanceled.TabStop = False
        '
        'btnExtraUsluge
        '
        Me.btnExtraUsluge.Location = New System.Drawing.Point(373, 200)
        Me.btnExtraUsluge.Name = "btnExtraUsluge"
        Me.btnExtraUsluge.Size = New System.Drawing.Size(43, 91)
        Me.btnExtraUsluge.TabIndex = 44
        Me.btnExtraUsluge.TabStop = False
        Me.btnExtraUsluge.Text = "..."
        '
        'txtExtraUsluge
        '
        Me.txtExtraUsluge.EnterMoveNextControl = True
        Me.txtExtraUsluge.Location = New System.Drawing.Point(5, 198)
        Me.txtExtraUsluge.Name = "txtExtraUsluge"
        Me.txtExtraUsluge.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtExtraUsluge.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtExtraUsluge.Properties.ReadOnly = True
        Me.txtExtraUsluge.Size = New System.Drawing.Size(365, 93)
        Me.txtExtraUsluge.TabIndex = 17
        '
        'btnSoba
        '
        Me.btnSoba.Location = New System.Drawing.Point(373, 156)
        Me.btnSoba.Name = "btnSoba"
        Me.btnSoba.Size = New System.Drawing.Size(43, 20)
        Me.btnSoba.TabIndex = 43
        Me.btnSoba.TabStop = False
        Me.btnSoba.Text = "..."
        '
        'lblSoba
        '
        Me.lblSoba.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblSoba.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSoba.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSoba.Location = New System.Drawing.Point(5, 159)
        Me.lblSoba.Name = "lblSoba"
        Me.lblSoba.Size = New System.Drawing.Size(34, 13)
        Me.lblSoba.TabIndex = 17
        Me.lblSoba.Text = "lblSoba"
        '
        'gboSoba
        '
        Me.gboSoba.EnterMoveNextControl = True
        Me.gboSoba.Location = New System.Drawing.Point(107, 156)
        Me.gboSoba.Name = "gboSoba"
        Me.gboSoba.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboSoba.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboSoba.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboSoba.Properties.DisplayMember = "DM"
        Me.gboSoba.Properties.NullText = ""
        Me.gboSoba.Properties.PopupFormSize = New System.Drawing.Size(300, 400)
        Me.gboSoba.Properties.ShowFooter = False
        Me.gboSoba.Properties.ValueMember = "VM"
        Me.gboSoba.Properties.View = Me.GridView2
        Me.gboSoba.Size = New System.Drawing.Size(263, 20)
        Me.gboSoba.TabIndex = 16
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cosVM, Me.cosDM, Me.cosSOB_TIPID, Me.cosSOB_KATEGORIJAID})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'cosVM
        '
        Me.cosVM.Caption = "vm"
        Me.cosVM.FieldName = "VM"
        Me.cosVM.Name = "cosVM"
        Me.cosVM.OptionsColumn.AllowEdit = False
        Me.cosVM.OptionsColumn.AllowFocus = False
        Me.cosVM.Visible = True
        Me.cosVM.VisibleIndex = 0
        '
        'cosDM
        '
        Me.cosDM.Caption = "dm"
        Me.cosDM.FieldName = "DM"
        Me.cosDM.Name = "cosDM"
        Me.cosDM.OptionsColumn.AllowEdit = False
        Me.cosDM.OptionsColumn.AllowFocus = False
        Me.cosDM.Visible = True
        Me.cosDM.VisibleIndex = 1
        '
        'cosSOB_TIPID
        '
        Me.cosSOB_TIPID.Caption = "GridColumn3"
        Me.cosSOB_TIPID.FieldName = "SOB_TIPID"
        Me.cosSOB_TIPID.Name = "cosSOB_TIPID"
        Me.cosSOB_TIPID.OptionsColumn.AllowEdit = False
        Me.cosSOB_TIPID.OptionsColumn.AllowFocus = False
        Me.cosSOB_TIPID.Visible = True
        Me.cosSOB_TIPID.VisibleIndex = 2
        '
        'cosSOB_KATEGORIJAID
        '
        Me.cosSOB_KATEGORIJAID.Caption = "GridColumn4"
        Me.cosSOB_KATEGORIJAID.FieldName = "SOB_KATEGORIJAID"
        Me.cosSOB_KATEGORIJAID.Name = "cosSOB_KATEGORIJAID"
        Me.cosSOB_KATEGORIJAID.OptionsColumn.AllowEdit = False
        Me.cosSOB_KATEGORIJAID.OptionsColumn.AllowFocus = False
        Me.cosSOB_KATEGORIJAID.Visible = True
        Me.cosSOB_KATEGORIJAID.VisibleIndex = 3
        '
        'lblExtraUsluge
        '
        Me.lblExtraUsluge.Location = New System.Drawing.Point(5, 181)
        Me.lblExtraUsluge.Name = "lblExtraUsluge"
        Me.lblExtraUsluge.Size = New System.Drawing.Size(68, 13)
        Me.lblExtraUsluge.TabIndex = 15
        Me.lblExtraUsluge.Text = "lblExtraUsluge"
        '
        'lblPocenjeSa
        '
        Me.lblPocenjeSa.Location = New System.Drawing.Point(5, 133)
        Me.lblPocenjeSa.Name = "lblPocenjeSa"
        Me.lblPocenjeSa.Size = New System.Drawing.Size(60, 13)
        Me.lblPocenjeSa.TabIndex = 13
        Me.lblPocenjeSa.Text = "lblPocenjeSa"
        '
        'cboPocinjeSa
        '
        Me.cboPocinjeSa.EnterMoveNextControl = True
        Me.cboPocinjeSa.Location = New System.Drawing.Point(107, 130)
        Me.cboPocinjeSa.Name = "cboPocinjeSa"
        Me.cboPocinjeSa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPocinjeSa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPocinjeSa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPocinjeSa.Properties.DisplayMember = "DM"
        Me.cboPocinjeSa.Properties.DropDownRows = 3
        Me.cboPocinjeSa.Properties.NullText = ""
        Me.cboPocinjeSa.Properties.ShowFooter = False
        Me.cboPocinjeSa.Properties.ShowHeader = False
        Me.cboPocinjeSa.Properties.ValueMember = "VM"
        Me.cboPocinjeSa.Size = New System.Drawing.Size(309, 20)
        Me.cboPocinjeSa.TabIndex = 15
        '
        'ceCijenaPopust
        '
        Me.ceCijenaPopust.EnterMoveNextControl = True
        Me.ceCijenaPopust.Location = New System.Drawing.Point(320, 104)
        Me.ceCijenaPopust.Name = "ceCijenaPopust"
        Me.ceCijenaPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaPopust.Properties.Mask.EditMask = "n2"
        Me.ceCijenaPopust.Size = New System.Drawing.Size(96, 20)
        Me.ceCijenaPopust.TabIndex = 14
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(215, 104)
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Size = New System.Drawing.Size(99, 20)
        Me.cePopustPos.TabIndex = 13
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(5, 107)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 9
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(107, 104)
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.Mask.EditMask = "n2"
        Me.ceCijena.Size = New System.Drawing.Size(102, 20)
        Me.ceCijena.TabIndex = 12
        '
        'btnTipKatManager
        '
        Me.btnTipKatManager.Location = New System.Drawing.Point(373, 25)
        Me.btnTipKatManager.Name = "btnTipKatManager"
        Me.btnTipKatManager.Size = New System.Drawing.Size(43, 47)
        Me.btnTipKatManager.TabIndex = 42
        Me.btnTipKatManager.TabStop = False
        Me.btnTipKatManager.Text = "..."
        '
        'lblUsluga
        '
        Me.lblUsluga.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblUsluga.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblUsluga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUsluga.Location = New System.Drawing.Point(5, 81)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(42, 13)
        Me.lblUsluga.TabIndex = 6
        Me.lblUsluga.Text = "lblUsluga"
        '
        'gboUsluga
        '
        Me.gboUsluga.EnterMoveNextControl = True
        Me.gboUsluga.Location = New System.Drawing.Point(107, 78)
        Me.gboUsluga.Name = "gboUsluga"
        Me.gboUsluga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboUsluga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboUsluga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboUsluga.Properties.DisplayMember = "DM"
        Me.gboUsluga.Properties.NullText = ""
        Me.gboUsluga.Properties.PopupFormSize = New System.Drawing.Size(680, 400)
        Me.gboUsluga.Properties.ShowFooter = False
        Me.gboUsluga.Properties.ValueMember = "VM"
        Me.gboUsluga.Properties.View = Me.gboUslugaView
        Me.gboUsluga.Size = New System.Drawing.Size(309, 20)
        Me.gboUsluga.TabIndex = 11
        '
        'gboUslugaView
        '
        Me.gboUslugaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cocVM, Me.cocDM, Me.cocNAZIV, Me.cocGRUPA, Me.cocSKC_CIJENASA, Me.cocTIPNIZ, Me.cocTIPFLAG, Me.cocKATNIZ, Me.cocKATFLAG})
        Me.gboUslugaView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gboUslugaView.Name = "gboUslugaView"
        Me.gboUslugaView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gboUslugaView.OptionsView.ShowAutoFilterRow = True
        Me.gboUslugaView.OptionsView.ShowGroupPanel = False
        Me.gboUslugaView.OptionsView.ShowIndicator = False
        '
        'cocVM
        '
        Me.cocVM.Caption = "GridColumn1"
        Me.cocVM.FieldName = "VM"
        Me.cocVM.Name = "cocVM"
        Me.cocVM.OptionsColumn.AllowEdit = False
        Me.cocVM.OptionsColumn.AllowFocus = False
        Me.cocVM.Visible = True
        Me.cocVM.VisibleIndex = 0
        '
        'cocDM
        '
        Me.cocDM.Caption = "GridColumn2"
        Me.cocDM.FieldName = "DM"
        Me.cocDM.Name = "cocDM"
        Me.cocDM.OptionsColumn.AllowEdit = False
        Me.cocDM.OptionsColumn.AllowFocus = False
        Me.cocDM.Visible = True
        Me.cocDM.VisibleIndex = 1
        '
        'cocNAZIV
        '
        Me.cocNAZIV.Caption = "GridColumn3"
        Me.cocNAZIV.FieldName = "NAZIV"
        Me.cocNAZIV.Name = "cocNAZIV"
        Me.cocNAZIV.OptionsColumn.AllowEdit = False
        Me.cocNAZIV.OptionsColumn.AllowFocus = False
        Me.cocNAZIV.Visible = True
        Me.cocNAZIV.VisibleIndex = 2
        '
        'cocGRUPA
        '
        Me.cocGRUPA.Caption = "GridColumn4"
        Me.cocGRUPA.FieldName = "GRUPA"
        Me.cocGRUPA.Name = "cocGRUPA"
        Me.cocGRUPA.OptionsColumn.AllowEdit = False
        Me.cocGRUPA.OptionsColumn.AllowFocus = False
        Me.cocGRUPA.Visible = True
        Me.cocGRUPA.VisibleIndex = 3
        '
        'cocSKC_CIJENASA
        '
        Me.cocSKC_CIJENASA.Caption = "GridColumn5"
        Me.cocSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.cocSKC_CIJENASA.Name = "cocSKC_CIJENASA"
        Me.cocSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.cocSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.cocSKC_CIJENASA.Visible = True
        Me.cocSKC_CIJENASA.VisibleIndex = 4
        '
        'cocTIPNIZ
        '
        Me.cocTIPNIZ.Caption = "GridColumn6"
        Me.cocTIPNIZ.FieldName = "TIPNIZ"
        Me.cocTIPNIZ.Name = "cocTIPNIZ"
        Me.cocTIPNIZ.OptionsColumn.AllowEdit = False
        Me.cocTIPNIZ.OptionsColumn.AllowFocus = False
        Me.cocTIPNIZ.Visible = True
        Me.cocTIPNIZ.VisibleIndex = 5
        '
        'cocTIPFLAG
        '
        Me.cocTIPFLAG.Caption = "GridColumn7"
        Me.cocTIPFLAG.FieldName = "TIPFLAG"
        Me.cocTIPFLAG.Name = "cocTIPFLAG"
        Me.cocTIPFLAG.OptionsColumn.AllowEdit = False
        Me.cocTIPFLAG.OptionsColumn.AllowFocus = False
        Me.cocTIPFLAG.Visible = True
        Me.cocTIPFLAG.VisibleIndex = 6
        '
        'cocKATNIZ
        '
        Me.cocKATNIZ.Caption = "GridColumn8"
        Me.cocKATNIZ.FieldName = "KATNIZ"
        Me.cocKATNIZ.Name = "cocKATNIZ"
        Me.cocKATNIZ.OptionsColumn.AllowEdit = False
        Me.cocKATNIZ.OptionsColumn.AllowFocus = False
        Me.cocKATNIZ.Visible = True
        Me.cocKATNIZ.VisibleIndex = 7
        '
        'cocKATFLAG
        '
        Me.cocKATFLAG.Caption = "GridColumn9"
        Me.cocKATFLAG.FieldName = "KATFLAG"
        Me.cocKATFLAG.Name = "cocKATFLAG"
        Me.cocKATFLAG.OptionsColumn.AllowEdit = False
        Me.cocKATFLAG.OptionsColumn.AllowFocus = False
        Me.cocKATFLAG.Visible = True
        Me.cocKATFLAG.VisibleIndex = 8
        '
        'lblKat
        '
        Me.lblKat.Location = New System.Drawing.Point(5, 55)
        Me.lblKat.Name = "lblKat"
        Me.lblKat.Size = New System.Drawing.Size(26, 13)
        Me.lblKat.TabIndex = 4
        Me.lblKat.Text = "lblKat"
        '
        'cboKat
        '
        Me.cboKat.EnterMoveNextControl = True
        Me.cboKat.Location = New System.Drawing.Point(107, 52)
        Me.cboKat.Name = "cboKat"
        Me.cboKat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKat.Properties.DisplayMember = "DM"
        Me.cboKat.Properties.DropDownRows = 10
        Me.cboKat.Properties.NullText = ""
        Me.cboKat.Properties.ShowFooter = False
        Me.cboKat.Properties.ShowHeader = False
        Me.cboKat.Properties.ValueMember = "VM"
        Me.cboKat.Size = New System.Drawing.Size(263, 20)
        Me.cboKat.TabIndex = 10
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(5, 28)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(24, 13)
        Me.lblTip.TabIndex = 2
        Me.lblTip.Text = "lblTip"
        '
        'cboTip
        '
        Me.cboTip.EnterMoveNextControl = True
        Me.cboTip.Location = New System.Drawing.Point(107, 25)
        Me.cboTip.Name = "cboTip"
        Me.cboTip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTip.Properties.DisplayMember = "DM"
        Me.cboTip.Properties.DropDownRows = 10
        Me.cboTip.Properties.NullText = ""
        Me.cboTip.Properties.ShowFooter = False
        Me.cboTip.Properties.ShowHeader = False
        Me.cboTip.Properties.ValueMember = "VM"
        Me.cboTip.Size = New System.Drawing.Size(263, 20)
        Me.cboTip.TabIndex = 9
        '
        'GCGost
        '
        Me.GCGost.Controls.Add(Me.lblRodjenje)
        Me.GCGost.Controls.Add(Me.txtMjestoRod)
        Me.GCGost.Controls.Add(Me.deDatRod)
        Me.GCGost.Controls.Add(Me.cboSpol)
        Me.GCGost.Controls.Add(Me.deDatumDokumenta)
        Me.GCGost.Controls.Add(Me.lblDjete)
        Me.GCGost.Controls.Add(Me.seDjete)
        Me.GCGost.Controls.Add(Me.btnMaster)
        Me.GCGost.Controls.Add(Me.lblDrzava)
        Me.GCGost.Controls.Add(Me.lblAdresa)
        Me.GCGost.Controls.Add(Me.txtAdresa)
        Me.GCGost.Controls.Add(Me.lblGostIme)
        Me.GCGost.Controls.Add(Me.txtOsobaIme)
        Me.GCGost.Controls.Add(Me.ceCheckIn)
        Me.GCGost.Controls.Add(Me.teDoBor)
        Me.GCGost.Controls.Add(Me.teOdBor)
        Me.GCGost.Controls.Add(Me.ceCheckOut)
        Me.GCGost.Controls.Add(Me.cePomocniKrevet)
        Me.GCGost.Controls.Add(Me.lblBrojDokumenta)
        Me.GCGost.Controls.Add(Me.txtBrojDokumenta)
        Me.GCGost.Controls.Add(Me.lblVrstaDokumenta)
        Me.GCGost.Controls.Add(Me.cboVrstaDokumenta)
        Me.GCGost.Controls.Add(Me.lblStatus)
        Me.GCGost.Controls.Add(Me.cboStatus)
        Me.GCGost.Controls.Add(Me.lblDoBor)
        Me.GCGost.Controls.Add(Me.deDoBor)
        Me.GCGost.Controls.Add(Me.lblOdBor)
        Me.GCGost.Controls.Add(Me.deOdBor)
        Me.GCGost.Controls.Add(Me.btnGost)
        Me.GCGost.Controls.Add(Me.lblGost)
        Me.GCGost.Controls.Add(Me.gboGost)
        Me.GCGost.Controls.Add(Me.cboDrzava)
        Me.GCGost.Location = New System.Drawing.Point(12, 231)
        Me.GCGost.Name = "GCGost"
        Me.GCGost.Size = New System.Drawing.Size(324, 337)
        Me.GCGost.TabIndex = 4
        Me.GCGost.Text = "GCGost"
        '
        'lblRodjenje
        '
        Me.lblRodjenje.Location = New System.Drawing.Point(5, 286)
        Me.lblRodjenje.Name = "lblRodjenje"
        Me.lblRodjenje.Size = New System.Drawing.Size(53, 13)
        Me.lblRodjenje.TabIndex = 54
        Me.lblRodjenje.Text = "lblRodjenje"
        '
        'txtMjestoRod
        '
        Me.txtMjestoRod.EnterMoveNextControl = True
        Me.txtMjestoRod.Location = New System.Drawing.Point(216, 283)
        Me.txtMjestoRod.Name = "txtMjestoRod"
        Me.txtMjestoRod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMjestoRod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMjestoRod.Properties.MaxLength = 50
        Me.txtMjestoRod.Size = New System.Drawing.Size(102, 20)
        Me.txtMjestoRod.TabIndex = 33
        '
        'deDatRod
        '
        Me.deDatRod.EditValue = Nothing
        Me.deDatRod.EnterMoveNextControl = True
        Me.deDatRod.Location = New System.Drawing.Point(110, 283)
        Me.deDatRod.Name = "deDatRod"
        Me.deDatRod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatRod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatRod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatRod.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatRod.Properties.Mask.EditMask = ""
        Me.deDatRod.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatRod.Size = New System.Drawing.Size(102, 20)
        Me.deDatRod.TabIndex = 32
        '
        'cboSpol
        '
        Me.cboSpol.EnterMoveNextControl = True
        Me.cboSpol.Location = New System.Drawing.Point(216, 259)
        Me.cboSpol.Name = "cboSpol"
        Me.cboSpol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSpol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSpol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSpol.Properties.DisplayMember = "DM"
        Me.cboSpol.Properties.DropDownRows = 4
        Me.cboSpol.Properties.NullText = ""
        Me.cboSpol.Properties.ShowFooter = False
        Me.cboSpol.Properties.ShowHeader = False
        Me.cboSpol.Properties.ValueMember = "VM"
        Me.cboSpol.Size = New System.Drawing.Size(100, 20)
        Me.cboSpol.TabIndex = 31
        '
        'deDatumDokumenta
        '
        Me.deDatumDokumenta.EditValue = Nothing
        Me.deDatumDokumenta.EnterMoveNextControl = True
        Me.deDatumDokumenta.Location = New System.Drawing.Point(216, 236)
        Me.deDatumDokumenta.Name = "deDatumDokumenta"
        Me.deDatumDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumDokumenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDokumenta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDokumenta.Properties.Mask.EditMask = ""
        Me.deDatumDokumenta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumDokumenta.Size = New System.Drawing.Size(100, 20)
        Me.deDatumDokumenta.TabIndex = 29
        '
        'lblDjete
        '
        Me.lblDjete.Location = New System.Drawing.Point(5, 262)
        Me.lblDjete.Name = "lblDjete"
        Me.lblDjete.Size = New System.Drawing.Size(36, 13)
        Me.lblDjete.TabIndex = 51
        Me.lblDjete.Text = "lblDjete"
        '
        'seDjete
        '
        Me.seDjete.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seDjete.EnterMoveNextControl = True
        Me.seDjete.Location = New System.Drawing.Point(110, 259)
        Me.seDjete.Name = "seDjete"
        Me.seDjete.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seDjete.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seDjete.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seDjete.Properties.DisplayFormat.FormatString = "n0"
        Me.seDjete.Properties.EditFormat.FormatString = "n0"
        Me.seDjete.Properties.Mask.EditMask = "n0"
        Me.seDjete.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.seDjete.Size = New System.Drawing.Size(102, 20)
        Me.seDjete.TabIndex = 30
        '
        'btnMaster
        '
        Me.btnMaster.Location = New System.Drawing.Point(297, 184)
        Me.btnMaster.Name = "btnMaster"
        Me.btnMaster.Size = New System.Drawing.Size(19, 20)
        Me.btnMaster.TabIndex = 49
        Me.btnMaster.TabStop = False
        Me.btnMaster.Text = "..."
        '
        'lblDrzava
        '
        Me.lblDrzava.Location = New System.Drawing.Point(5, 107)
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Size = New System.Drawing.Size(44, 13)
        Me.lblDrzava.TabIndex = 48
        Me.lblDrzava.Text = "lblDrzava"
        '
        'lblAdresa
        '
        Me.lblAdresa.Location = New System.Drawing.Point(5, 80)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Size = New System.Drawing.Size(44, 13)
        Me.lblAdresa.TabIndex = 46
        Me.lblAdresa.Text = "lblAdresa"
        '
        'txtAdresa
        '
        Me.txtAdresa.EnterMoveNextControl = True
        Me.txtAdresa.Location = New System.Drawing.Point(110, 77)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAdresa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAdresa.Properties.MaxLength = 100
        Me.txtAdresa.Size = New System.Drawing.Size(206, 20)
        Me.txtAdresa.TabIndex = 20
        '
        'lblGostIme
        '
        Me.lblGostIme.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblGostIme.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblGostIme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGostIme.Location = New System.Drawing.Point(5, 54)
        Me.lblGostIme.Name = "lblGostIme"
        Me.lblGostIme.Size = New System.Drawing.Size(50, 13)
        Me.lblGostIme.TabIndex = 44
        Me.lblGostIme.Text = "lblGostIme"
        '
        'txtOsobaIme
        '
        Me.txtOsobaIme.EnterMoveNextControl = True
        Me.txtOsobaIme.Location = New System.Drawing.Point(110, 51)
        Me.txtOsobaIme.Name = "txtOsobaIme"
        Me.txtOsobaIme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOsobaIme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOsobaIme.Properties.MaxLength = 150
        Me.txtOsobaIme.Size = New System.Drawing.Size(206, 20)
        Me.txtOsobaIme.TabIndex = 19
        '
        'ceCheckIn
        '
        Me.ceCheckIn.Location = New System.Drawing.Point(106, 2)
        Me.ceCheckIn.Name = "ceCheckIn"
        Me.ceCheckIn.Properties.Caption = "ceCheckIn"
        Me.ceCheckIn.Size = New System.Drawing.Size(100, 19)
        Me.ceCheckIn.TabIndex = 42
        Me.ceCheckIn.TabStop = False
        '
        'teDoBor
        '
        Me.teDoBor.EditValue = New Date(2010, 11, 22, 0, 0, 0, 0)
        Me.teDoBor.EnterMoveNextControl = True
        Me.teDoBor.Location = New System.Drawing.Point(216, 158)
        Me.teDoBor.Name = "teDoBor"
        Me.teDoBor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teDoBor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teDoBor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teDoBor.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.teDoBor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDoBor.Properties.EditFormat.FormatString = "HH:mm"
        Me.teDoBor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teDoBor.Properties.Mask.EditMask = "HH:mm"
        Me.teDoBor.Size = New System.Drawing.Size(100, 20)
        Me.teDoBor.TabIndex = 25
        '
        'teOdBor
        '
        Me.teOdBor.EditValue = New Date(2010, 11, 22, 0, 0, 0, 0)
        Me.teOdBor.EnterMoveNextControl = True
        Me.teOdBor.Location = New System.Drawing.Point(216, 132)
        Me.teOdBor.Name = "teOdBor"
        Me.teOdBor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teOdBor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teOdBor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teOdBor.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.teOdBor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teOdBor.Properties.EditFormat.FormatString = "HH:mm"
        Me.teOdBor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teOdBor.Properties.Mask.EditMask = "HH:mm"
        Me.teOdBor.Size = New System.Drawing.Size(100, 20)
        Me.teOdBor.TabIndex = 23
        '
        'ceCheckOut
        '
        Me.ceCheckOut.Location = New System.Drawing.Point(219, 2)
        Me.ceCheckOut.Name = "ceCheckOut"
        Me.ceCheckOut.Properties.Caption = "ceCheckOut"
        Me.ceCheckOut.Size = New System.Drawing.Size(100, 19)
        Me.ceCheckOut.TabIndex = 32
        Me.ceCheckOut.TabStop = False
        '
        'cePomocniKrevet
        '
        Me.cePomocniKrevet.Location = New System.Drawing.Point(108, 307)
        Me.cePomocniKrevet.Name = "cePomocniKrevet"
        Me.cePomocniKrevet.Properties.Caption = "cePomocniKrevet"
        Me.cePomocniKrevet.Size = New System.Drawing.Size(112, 19)
        Me.cePomocniKrevet.TabIndex = 34
        Me.cePomocniKrevet.TabStop = False
        '
        'lblBrojDokumenta
        '
        Me.lblBrojDokumenta.Location = New System.Drawing.Point(5, 239)
        Me.lblBrojDokumenta.Name = "lblBrojDokumenta"
        Me.lblBrojDokumenta.Size = New System.Drawing.Size(83, 13)
        Me.lblBrojDokumenta.TabIndex = 29
        Me.lblBrojDokumenta.Text = "lblBrojDokumenta"
        '
        'txtBrojDokumenta
        '
        Me.txtBrojDokumenta.EnterMoveNextControl = True
        Me.txtBrojDokumenta.Location = New System.Drawing.Point(110, 236)
        Me.txtBrojDokumenta.Name = "txtBrojDokumenta"
        Me.txtBrojDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojDokumenta.Properties.MaxLength = 30
        Me.txtBrojDokumenta.Size = New System.Drawing.Size(102, 20)
        Me.txtBrojDokumenta.TabIndex = 28
        '
        'lblVrstaDokumenta
        '
        Me.lblVrstaDokumenta.Location = New System.Drawing.Point(5, 213)
        Me.lblVrstaDokumenta.Name = "lblVrstaDokumenta"
        Me.lblVrstaDokumenta.Size = New System.Drawing.Size(89, 13)
        Me.lblVrstaDokumenta.TabIndex = 27
        Me.lblVrstaDokumenta.Text = "lblVrstaDokumenta"
        '
        'cboVrstaDokumenta
        '
        Me.cboVrstaDokumenta.EnterMoveNextControl = True
        Me.cboVrstaDokumenta.Location = New System.Drawing.Point(110, 210)
        Me.cboVrstaDokumenta.Name = "cboVrstaDokumenta"
        Me.cboVrstaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaDokumenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaDokumenta.Properties.DisplayMember = "DM"
        Me.cboVrstaDokumenta.Properties.DropDownRows = 6
        Me.cboVrstaDokumenta.Properties.NullText = ""
        Me.cboVrstaDokumenta.Properties.ShowFooter = False
        Me.cboVrstaDokumenta.Properties.ShowHeader = False
        Me.cboVrstaDokumenta.Properties.ValueMember = "VM"
        Me.cboVrstaDokumenta.Size = New System.Drawing.Size(206, 20)
        Me.cboVrstaDokumenta.TabIndex = 27
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(5, 187)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(41, 13)
        Me.lblStatus.TabIndex = 25
        Me.lblStatus.Text = "lblStatus"
        '
        'cboStatus
        '
        Me.cboStatus.EnterMoveNextControl = True
        Me.cboStatus.Location = New System.Drawing.Point(110, 184)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.DisplayMember = "DM"
        Me.cboStatus.Properties.DropDownRows = 2
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.ShowFooter = False
        Me.cboStatus.Properties.ShowHeader = False
        Me.cboStatus.Properties.ValueMember = "VM"
        Me.cboStatus.Size = New System.Drawing.Size(182, 20)
        Me.cboStatus.TabIndex = 26
        '
        'lblDoBor
        '
        Me.lblDoBor.Location = New System.Drawing.Point(5, 161)
        Me.lblDoBor.Name = "lblDoBor"
        Me.lblDoBor.Size = New System.Drawing.Size(39, 13)
        Me.lblDoBor.TabIndex = 21
        Me.lblDoBor.Text = "lblDoBor"
        '
        'deDoBor
        '
        Me.deDoBor.EditValue = Nothing
        Me.deDoBor.EnterMoveNextControl = True
        Me.deDoBor.Location = New System.Drawing.Point(110, 158)
        Me.deDoBor.Name = "deDoBor"
        Me.deDoBor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoBor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoBor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoBor.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoBor.Properties.Mask.EditMask = ""
        Me.deDoBor.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoBor.Size = New System.Drawing.Size(100, 20)
        Me.deDoBor.TabIndex = 24
        '
        'lblOdBor
        '
        Me.lblOdBor.Location = New System.Drawing.Point(5, 135)
        Me.lblOdBor.Name = "lblOdBor"
        Me.lblOdBor.Size = New System.Drawing.Size(40, 13)
        Me.lblOdBor.TabIndex = 19
        Me.lblOdBor.Text = "lblOdBor"
        '
        'deOdBor
        '
        Me.deOdBor.EditValue = Nothing
        Me.deOdBor.EnterMoveNextControl = True
        Me.deOdBor.Location = New System.Drawing.Point(110, 132)
        Me.deOdBor.Name = "deOdBor"
        Me.deOdBor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdBor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdBor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdBor.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdBor.Properties.Mask.EditMask = ""
        Me.deOdBor.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdBor.Size = New System.Drawing.Size(100, 20)
        Me.deOdBor.TabIndex = 22
        '
        'btnGost
        '
        Me.btnGost.Location = New System.Drawing.Point(297, 25)
        Me.btnGost.Name = "btnGost"
        Me.btnGost.Size = New System.Drawing.Size(19, 20)
        Me.btnGost.TabIndex = 41
        Me.btnGost.TabStop = False
        Me.btnGost.Text = "..."
        '
        'lblGost
        '
        Me.lblGost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblGost.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblGost.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGost.Location = New System.Drawing.Point(5, 28)
        Me.lblGost.Name = "lblGost"
        Me.lblGost.Size = New System.Drawing.Size(32, 13)
        Me.lblGost.TabIndex = 14
        Me.lblGost.Text = "lblGost"
        '
        'gboGost
        '
        Me.gboGost.EnterMoveNextControl = True
        Me.gboGost.Location = New System.Drawing.Point(110, 25)
        Me.gboGost.Name = "gboGost"
        Me.gboGost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboGost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboGost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboGost.Properties.DisplayMember = "DM"
        Me.gboGost.Properties.NullText = ""
        Me.gboGost.Properties.PopupFormSize = New System.Drawing.Size(600, 400)
        Me.gboGost.Properties.ShowFooter = False
        Me.gboGost.Properties.ValueMember = "VM"
        Me.gboGost.Properties.View = Me.GridView1
        Me.gboGost.Size = New System.Drawing.Size(182, 20)
        Me.gboGost.TabIndex = 18
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cogP_SIFRA, Me.cogP_NAZIV, Me.cogP_KONTAKTOSOBA, Me.cogP_TEL, Me.cogP_EMAIL})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'cogP_SIFRA
        '
        Me.cogP_SIFRA.Caption = "GridColumn1"
        Me.cogP_SIFRA.FieldName = "VM"
        Me.cogP_SIFRA.Name = "cogP_SIFRA"
        Me.cogP_SIFRA.OptionsColumn.AllowEdit = False
        Me.cogP_SIFRA.OptionsColumn.AllowFocus = False
        Me.cogP_SIFRA.Visible = True
        Me.cogP_SIFRA.VisibleIndex = 0
        '
        'cogP_NAZIV
        '
        Me.cogP_NAZIV.Caption = "GridColumn1"
        Me.cogP_NAZIV.FieldName = "DM"
        Me.cogP_NAZIV.Name = "cogP_NAZIV"
        Me.cogP_NAZIV.OptionsColumn.AllowEdit = False
        Me.cogP_NAZIV.OptionsColumn.AllowFocus = False
        Me.cogP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cogP_NAZIV.Visible = True
        Me.cogP_NAZIV.VisibleIndex = 1
        '
        'cogP_KONTAKTOSOBA
        '
        Me.cogP_KONTAKTOSOBA.Caption = "GridColumn1"
        Me.cogP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.cogP_KONTAKTOSOBA.Name = "cogP_KONTAKTOSOBA"
        Me.cogP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.cogP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.cogP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cogP_KONTAKTOSOBA.Visible = True
        Me.cogP_KONTAKTOSOBA.VisibleIndex = 2
        '
        'cogP_TEL
        '
        Me.cogP_TEL.Caption = "GridColumn1"
        Me.cogP_TEL.FieldName = "P_TEL"
        Me.cogP_TEL.Name = "cogP_TEL"
        Me.cogP_TEL.OptionsColumn.AllowEdit = False
        Me.cogP_TEL.OptionsColumn.AllowFocus = False
        Me.cogP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cogP_TEL.Visible = True
        Me.cogP_TEL.VisibleIndex = 3
        '
        'cogP_EMAIL
        '
        Me.cogP_EMAIL.Caption = "GridColumn1"
        Me.cogP_EMAIL.FieldName = "P_EMAIL"
        Me.cogP_EMAIL.Name = "cogP_EMAIL"
        Me.cogP_EMAIL.OptionsColumn.AllowEdit = False
        Me.cogP_EMAIL.OptionsColumn.AllowFocus = False
        Me.cogP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cogP_EMAIL.Visible = True
        Me.cogP_EMAIL.VisibleIndex = 4
        '
        'cboDrzava
        '
        Me.cboDrzava.Location = New System.Drawing.Point(110, 104)
        Me.cboDrzava.Name = "cboDrzava"
        Me.cboDrzava.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboDrzava.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboDrzava.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDrzava.Properties.DisplayMember = "DM"
        Me.cboDrzava.Properties.NullText = ""
        Me.cboDrzava.Properties.ShowFooter = False
        Me.cboDrzava.Properties.ShowHeader = False
        Me.cboDrzava.Properties.ValueMember = "VM"
        Me.cboDrzava.Size = New System.Drawing.Size(206, 20)
        Me.cboDrzava.TabIndex = 21
        '
        'GCGrupe
        '
        Me.GCGrupe.Controls.Add(Me.cboDugujePotrazuje)
        Me.GCGrupe.Controls.Add(Me.gboAgencija)
        Me.GCGrupe.Controls.Add(Me.lblAgencijaDugPot)
        Me.GCGrupe.Controls.Add(Me.btnAgencija)
        Me.GCGrupe.Controls.Add(Me.btnFirma)
        Me.GCGrupe.Controls.Add(Me.btnDogadjaj)
        Me.GCGrupe.Controls.Add(Me.lblRefNo)
        Me.GCGrupe.Controls.Add(Me.txtRefNo)
        Me.GCGrupe.Controls.Add(Me.lblAgencija)
        Me.GCGrupe.Controls.Add(Me.lblFirma)
        Me.GCGrupe.Controls.Add(Me.lblDogadjaj)
        Me.GCGrupe.Controls.Add(Me.gboFirma)
        Me.GCGrupe.Controls.Add(Me.gboDogadjaj)
        Me.GCGrupe.Location = New System.Drawing.Point(351, 321)
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(421, 159)
        Me.GCGrupe.TabIndex = 5
        Me.GCGrupe.Text = "GCGrupe"
        '
        'cboDugujePotrazuje
        '
        Me.cboDugujePotrazuje.EnterMoveNextControl = True
        Me.cboDugujePotrazuje.Location = New System.Drawing.Point(142, 129)
        Me.cboDugujePotrazuje.Name = "cboDugujePotrazuje"
        Me.cboDugujePotrazuje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboDugujePotrazuje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboDugujePotrazuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDugujePotrazuje.Properties.DisplayMember = "DM"
        Me.cboDugujePotrazuje.Properties.DropDownRows = 2
        Me.cboDugujePotrazuje.Properties.NullText = ""
        Me.cboDugujePotrazuje.Properties.ShowFooter = False
        Me.cboDugujePotrazuje.Properties.ShowHeader = False
        Me.cboDugujePotrazuje.Properties.ValueMember = "VM"
        Me.cboDugujePotrazuje.Size = New System.Drawing.Size(228, 20)
        Me.cboDugujePotrazuje.TabIndex = 32
        '
        'gboAgencija
        '
        Me.gboAgencija.EnterMoveNextControl = True
        Me.gboAgencija.Location = New System.Drawing.Point(107, 77)
        Me.gboAgencija.Name = "gboAgencija"
        Me.gboAgencija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboAgencija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboAgencija.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboAgencija.Properties.DisplayMember = "DM"
        Me.gboAgencija.Properties.NullText = ""
        Me.gboAgencija.Properties.PopupFormSize = New System.Drawing.Size(600, 400)
        Me.gboAgencija.Properties.ShowFooter = False
        Me.gboAgencija.Properties.ValueMember = "VM"
        Me.gboAgencija.Properties.View = Me.GridView5
        Me.gboAgencija.Size = New System.Drawing.Size(263, 20)
        Me.gboAgencija.TabIndex = 30
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coa_P_SIFRA, Me.coaP_NAZIV, Me.coaP_KONTAKTOSOBA, Me.coaP_TEL, Me.coaP_EMAIL})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowAutoFilterRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        '
        'coa_P_SIFRA
        '
        Me.coa_P_SIFRA.Caption = "sifra"
        Me.coa_P_SIFRA.FieldName = "VM"
        Me.coa_P_SIFRA.Name = "coa_P_SIFRA"
        Me.coa_P_SIFRA.OptionsColumn.AllowEdit = False
        Me.coa_P_SIFRA.OptionsColumn.AllowFocus = False
        Me.coa_P_SIFRA.Visible = True
        Me.coa_P_SIFRA.VisibleIndex = 0
        '
        'coaP_NAZIV
        '
        Me.coaP_NAZIV.Caption = "naziv"
        Me.coaP_NAZIV.FieldName = "DM"
        Me.coaP_NAZIV.Name = "coaP_NAZIV"
        Me.coaP_NAZIV.OptionsColumn.AllowEdit = False
        Me.coaP_NAZIV.OptionsColumn.AllowFocus = False
        Me.coaP_NAZIV.Visible = True
        Me.coaP_NAZIV.VisibleIndex = 1
        '
        'coaP_KONTAKTOSOBA
        '
        Me.coaP_KONTAKTOSOBA.Caption = "kontakt"
        Me.coaP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.coaP_KONTAKTOSOBA.Name = "coaP_KONTAKTOSOBA"
        Me.coaP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.coaP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.coaP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.coaP_KONTAKTOSOBA.Visible = True
        Me.coaP_KONTAKTOSOBA.VisibleIndex = 2
        '
        'coaP_TEL
        '
        Me.coaP_TEL.Caption = "tel"
        Me.coaP_TEL.FieldName = "P_TEL"
        Me.coaP_TEL.Name = "coaP_TEL"
        Me.coaP_TEL.OptionsColumn.AllowEdit = False
        Me.coaP_TEL.OptionsColumn.AllowFocus = False
        Me.coaP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.coaP_TEL.Visible = True
        Me.coaP_TEL.VisibleIndex = 3
        '
        'coaP_EMAIL
        '
        Me.coaP_EMAIL.Caption = "email"
        Me.coaP_EMAIL.FieldName = "P_EMAIL"
        Me.coaP_EMAIL.Name = "coaP_EMAIL"
        Me.coaP_EMAIL.OptionsColumn.AllowEdit = False
        Me.coaP_EMAIL.OptionsColumn.AllowFocus = False
        Me.coaP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.coaP_EMAIL.Visible = True
        Me.coaP_EMAIL.VisibleIndex = 4
        '
        'lblAgencijaDugPot
        '
        Me.lblAgencijaDugPot.Location = New System.Drawing.Point(25, 132)
        Me.lblAgencijaDugPot.Name = "lblAgencijaDugPot"
        Me.lblAgencijaDugPot.Size = New System.Drawing.Size(86, 13)
        Me.lblAgencijaDugPot.TabIndex = 35
        Me.lblAgencijaDugPot.Text = "lblAgencijaDugPot"
        '
        'btnAgencija
        '
        Me.btnAgencija.Location = New System.Drawing.Point(373, 77)
        Me.btnAgencija.Name = "btnAgencija"
        Me.btnAgencija.Size = New System.Drawing.Size(43, 20)
        Me.btnAgencija.TabIndex = 47
        Me.btnAgencija.TabStop = False
        Me.btnAgencija.Text = "..."
        '
        'btnFirma
        '
        Me.btnFirma.Location = New System.Drawing.Point(373, 51)
        Me.btnFirma.Name = "btnFirma"
        Me.btnFirma.Size = New System.Drawing.Size(43, 20)
        Me.btnFirma.TabIndex = 46
        Me.btnFirma.TabStop = False
        Me.btnFirma.Text = "..."
        '
        'btnDogadjaj
        '
        Me.btnDogadjaj.Location = New System.Drawing.Point(373, 25)
        Me.btnDogadjaj.Name = "btnDogadjaj"
        Me.btnDogadjaj.Size = New System.Drawing.Size(43, 20)
        Me.btnDogadjaj.TabIndex = 45
        Me.btnDogadjaj.TabStop = False
        Me.btnDogadjaj.Text = "..."
        '
        'lblRefNo
        '
        Me.lblRefNo.Location = New System.Drawing.Point(25, 107)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(40, 13)
        Me.lblRefNo.TabIndex = 30
        Me.lblRefNo.Text = "lblRefNo"
        '
        'txtRefNo
        '
        Me.txtRefNo.EnterMoveNextControl = True
        Me.txtRefNo.Location = New System.Drawing.Point(142, 104)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRefNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRefNo.Size = New System.Drawing.Size(228, 20)
        Me.txtRefNo.TabIndex = 31
        '
        'lblAgencija
        '
        Me.lblAgencija.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblAgencija.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblAgencija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAgencija.Location = New System.Drawing.Point(5, 80)
        Me.lblAgencija.Name = "lblAgencija"
        Me.lblAgencija.Size = New System.Drawing.Size(51, 13)
        Me.lblAgencija.TabIndex = 22
        Me.lblAgencija.Text = "lblAgencija"
        '
        'lblFirma
        '
        Me.lblFirma.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblFirma.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFirma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFirma.Location = New System.Drawing.Point(5, 54)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(36, 13)
        Me.lblFirma.TabIndex = 21
        Me.lblFirma.Text = "lblFirma"
        '
        'lblDogadjaj
        '
        Me.lblDogadjaj.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblDogadjaj.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDogadjaj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDogadjaj.Location = New System.Drawing.Point(5, 28)
        Me.lblDogadjaj.Name = "lblDogadjaj"
        Me.lblDogadjaj.Size = New System.Drawing.Size(53, 13)
        Me.lblDogadjaj.TabIndex = 20
        Me.lblDogadjaj.Text = "lblDogadjaj"
        '
        'gboFirma
        '
        Me.gboFirma.EnterMoveNextControl = True
        Me.gboFirma.Location = New System.Drawing.Point(107, 51)
        Me.gboFirma.Name = "gboFirma"
        Me.gboFirma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboFirma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboFirma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboFirma.Properties.DisplayMember = "DM"
        Me.gboFirma.Properties.NullText = ""
        Me.gboFirma.Properties.PopupFormSize = New System.Drawing.Size(600, 400)
        Me.gboFirma.Properties.ShowFooter = False
        Me.gboFirma.Properties.ValueMember = "VM"
        Me.gboFirma.Properties.View = Me.GridView4
        Me.gboFirma.Size = New System.Drawing.Size(263, 20)
        Me.gboFirma.TabIndex = 29
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cofP_SIFRA, Me.cofP_NAZIV, Me.coP_KONTAKTOSOBA, Me.cofP_TEL, Me.cofP_EMAIL})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        '
        'cofP_SIFRA
        '
        Me.cofP_SIFRA.Caption = "sifra"
        Me.cofP_SIFRA.FieldName = "VM"
        Me.cofP_SIFRA.Name = "cofP_SIFRA"
        Me.cofP_SIFRA.OptionsColumn.AllowEdit = False
        Me.cofP_SIFRA.OptionsColumn.AllowFocus = False
        Me.cofP_SIFRA.Visible = True
        Me.cofP_SIFRA.VisibleIndex = 0
        '
        'cofP_NAZIV
        '
        Me.cofP_NAZIV.Caption = "naziv"
        Me.cofP_NAZIV.FieldName = "DM"
        Me.cofP_NAZIV.Name = "cofP_NAZIV"
        Me.cofP_NAZIV.OptionsColumn.AllowEdit = False
        Me.cofP_NAZIV.OptionsColumn.AllowFocus = False
        Me.cofP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cofP_NAZIV.Visible = True
        Me.cofP_NAZIV.VisibleIndex = 1
        '
        'coP_KONTAKTOSOBA
        '
        Me.coP_KONTAKTOSOBA.Caption = "kontakt"
        Me.coP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.coP_KONTAKTOSOBA.Name = "coP_KONTAKTOSOBA"
        Me.coP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.coP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.coP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.coP_KONTAKTOSOBA.Visible = True
        Me.coP_KONTAKTOSOBA.VisibleIndex = 2
        '
        'cofP_TEL
        '
        Me.cofP_TEL.Caption = "tel"
        Me.cofP_TEL.FieldName = "P_TEL"
        Me.cofP_TEL.Name = "cofP_TEL"
        Me.cofP_TEL.OptionsColumn.AllowEdit = False
        Me.cofP_TEL.OptionsColumn.AllowFocus = False
        Me.cofP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cofP_TEL.Visible = True
        Me.cofP_TEL.VisibleIndex = 3
        '
        'cofP_EMAIL
        '
        Me.cofP_EMAIL.Caption = "email"
        Me.cofP_EMAIL.FieldName = "P_EMAIL"
        Me.cofP_EMAIL.Name = "cofP_EMAIL"
        Me.cofP_EMAIL.OptionsColumn.AllowEdit = False
        Me.cofP_EMAIL.OptionsColumn.AllowFocus = False
        Me.cofP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cofP_EMAIL.Visible = True
        Me.cofP_EMAIL.VisibleIndex = 4
        '
        'gboDogadjaj
        '
        Me.gboDogadjaj.Location = New System.Drawing.Point(107, 25)
        Me.gboDogadjaj.Name = "gboDogadjaj"
        Me.gboDogadjaj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboDogadjaj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboDogadjaj.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboDogadjaj.Properties.DisplayMember = "DM"
        Me.gboDogadjaj.Properties.DropDownRows = 14
        Me.gboDogadjaj.Properties.NullText = ""
        Me.gboDogadjaj.Properties.PopupWidth = 400
        Me.gboDogadjaj.Properties.ShowFooter = False
        Me.gboDogadjaj.Properties.ShowHeader = False
        Me.gboDogadjaj.Properties.ValueMember = "VM"
        Me.gboDogadjaj.Size = New System.Drawing.Size(263, 20)
        Me.gboDogadjaj.TabIndex = 28
        '
        'GCInfo
        '
        Me.GCInfo.Controls.Add(Me.btnSaldo)
        Me.GCInfo.Controls.Add(Me.lblInfo)
        Me.GCInfo.Controls.Add(Me.btnFolio)
        Me.GCInfo.Controls.Add(Me.txtInfo)
        Me.GCInfo.Controls.Add(Me.btnHistory)
        Me.GCInfo.Location = New System.Drawing.Point(351, 492)
        Me.GCInfo.Name = "GCInfo"
        Me.GCInfo.Size = New System.Drawing.Size(421, 76)
        Me.GCInfo.TabIndex = 6
        Me.GCInfo.Text = "GCInfo"
        '
        'btnSaldo
        '
        Me.btnSaldo.Location = New System.Drawing.Point(373, 25)
        Me.btnSaldo.Name = "btnSaldo"
        Me.btnSaldo.Size = New System.Drawing.Size(43, 20)
        Me.btnSaldo.TabIndex = 48
        Me.btnSaldo.TabStop = False
        Me.btnSaldo.Text = "..."
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(5, 28)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(30, 13)
        Me.lblInfo.TabIndex = 31
        Me.lblInfo.Text = "lblInfo"
        '
        'btnFolio
        '
        Me.btnFolio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFolio.Appearance.Options.UseTextOptions = True
        Me.btnFolio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnFolio.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFolio.Location = New System.Drawing.Point(298, 49)
        Me.btnFolio.Name = "btnFolio"
        Me.btnFolio.Size = New System.Drawing.Size(72, 22)
        Me.btnFolio.TabIndex = 39
        Me.btnFolio.TabStop = False
        Me.btnFolio.Text = "folio"
        '
        'txtInfo
        '
        Me.txtInfo.Enabled = False
        Me.txtInfo.EnterMoveNextControl = True
        Me.txtInfo.Location = New System.Drawing.Point(107, 25)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(263, 20)
        Me.txtInfo.TabIndex = 40
        Me.txtInfo.TabStop = False
        '
        'btnHistory
        '
        Me.btnHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHistory.Appearance.Options.UseTextOptions = True
        Me.btnHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnHistory.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnHistory.Location = New System.Drawing.Point(107, 49)
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(72, 22)
        Me.btnHistory.TabIndex = 38
        Me.btnHistory.TabStop = False
        Me.btnHistory.Text = "history"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 574)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSave.Location = New System.Drawing.Point(641, 574)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(131, 32)
        Me.btnSave.TabIndex = 33
        Me.btnSave.Text = "snimi"
        '
        'btnNewCopy
        '
        Me.btnNewCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewCopy.Appearance.Options.UseTextOptions = True
        Me.btnNewCopy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNewCopy.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNewCopy.Location = New System.Drawing.Point(496, 574)
        Me.btnNewCopy.Name = "btnNewCopy"
        Me.btnNewCopy.Size = New System.Drawing.Size(131, 32)
        Me.btnNewCopy.TabIndex = 34
        Me.btnNewCopy.Text = "new copy"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Appearance.Options.UseTextOptions = True
        Me.btnNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNew.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNew.Location = New System.Drawing.Point(351, 574)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(131, 32)
        Me.btnNew.TabIndex = 35
        Me.btnNew.Text = "new"
        '
        'btnVauchers
        '
        Me.btnVauchers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVauchers.Appearance.Options.UseTextOptions = True
        Me.btnVauchers.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnVauchers.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnVauchers.Location = New System.Drawing.Point(264, 574)
        Me.btnVauchers.Name = "btnVauchers"
        Me.btnVauchers.Size = New System.Drawing.Size(72, 32)
        Me.btnVauchers.TabIndex = 36
        Me.btnVauchers.TabStop = False
        Me.btnVauchers.Text = "vaučer"
        '
        'btnSaveNext
        '
        Me.btnSaveNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveNext.Appearance.Options.UseTextOptions = True
        Me.btnSaveNext.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSaveNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSaveNext.Location = New System.Drawing.Point(136, 574)
        Me.btnSaveNext.Name = "btnSaveNext"
        Me.btnSaveNext.Size = New System.Drawing.Size(96, 32)
        Me.btnSaveNext.TabIndex = 38
        Me.btnSaveNext.Text = "snimi Next"
        Me.btnSaveNext.Visible = False
        '
        'PosjeteSingleWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 618)
        Me.Controls.Add(Me.btnSaveNext)
        Me.Controls.Add(Me.btnVauchers)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnNewCopy)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GCInfo)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GCGost)
        Me.Controls.Add(Me.GCSoba)
        Me.Controls.Add(Me.GCRez)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 597)
        Me.Name = "PosjeteSingleWin"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PosjeteSingleWin"
        CType(Me.seBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRez, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCRez.ResumeLayout(False)
        Me.GCRez.PerformLayout()
        CType(Me.teDoRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teOdRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomenaRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceConfirmation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoRez.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdRez.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSoba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCSoba.ResumeLayout(False)
        Me.GCSoba.PerformLayout()
        CType(Me.ceCanceled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraUsluge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboSoba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPocinjeSa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboUslugaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCGost.ResumeLayout(False)
        Me.GCGost.PerformLayout()
        CType(Me.txtMjestoRod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatRod.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatRod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSpol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seDjete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOsobaIme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teDoBor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teOdBor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCheckOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePomocniKrevet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoBor.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoBor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdBor.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdBor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboGost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDrzava.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCGrupe.ResumeLayout(False)
        Me.GCGrupe.PerformLayout()
        CType(Me.cboDugujePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboAgencija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboFirma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboDogadjaj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCInfo.ResumeLayout(False)
        Me.GCInfo.PerformLayout()
        CType(Me.txtInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
