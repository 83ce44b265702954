Partial Class GKSingleBLForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSingleBLForm))
        Me.GCVN = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblUkupnoIsplaceno = New DevExpress.XtraEditors.LabelControl()
        Me.lblUkupnoNaplaceno = New DevExpress.XtraEditors.LabelControl()
        Me.lblIzBlagajne = New DevExpress.XtraEditors.LabelControl()
        Me.lbluBlagajnu = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrometBlagajne = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumOd = New DevExpress.XtraEditors.LabelControl()
        Me.dePrethodniDatum = New DevExpress.XtraEditors.DateEdit()
        Me.cePrethodniSaldo = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPrethodniSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoBlagajne = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKontoBlagajne = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoBlagajne = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.txtKontoTroska = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoTroska = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokument = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpisKnjizenja = New DevExpress.XtraEditors.TextEdit()
        Me.deDatumDok = New DevExpress.XtraEditors.DateEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.cePotrazuje = New DevExpress.XtraEditors.CalcEdit()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.GCPDV = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEditShema = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblShemaKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovicaUlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnovicaUlaz = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpPDVKnjiga = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPDVKnjiga = New DevExpress.XtraEditors.LabelControl()
        Me.cePDVIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPDVIznos = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovicaIzlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnovicaIzlaz = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.cbKUF = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVN.SuspendLayout()
        CType(Me.dePrethodniDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePrethodniDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrethodniSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoBlagajne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.txtKontoTroska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPDV.SuspendLayout()
        CType(Me.LookUpEditShema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCVN
        '
        Me.GCVN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVN.Controls.Add(Me.btnPrenesi)
        Me.GCVN.Controls.Add(Me.lblUkupnoIsplaceno)
        Me.GCVN.Controls.Add(Me.lblUkupnoNaplaceno)
        Me.GCVN.Controls.Add(Me.lblIzBlagajne)
        Me.GCVN.Controls.Add(Me.lbluBlagajnu)
        Me.GCVN.Controls.Add(Me.lblPrometBlagajne)
        Me.GCVN.Controls.Add(Me.lblDatumOd)
        Me.GCVN.Controls.Add(Me.dePrethodniDatum)
        Me.GCVN.Controls.Add(Me.cePrethodniSaldo)
        Me.GCVN.Controls.Add(Me.lblPrethodniSaldo)
        Me.GCVN.Controls.Add(Me.txtKontoBlagajne)
        Me.GCVN.Controls.Add(Me.lbnKontoBlagajne)
        Me.GCVN.Controls.Add(Me.lblKontoBlagajne)
        Me.GCVN.Controls.Add(Me.deDatumNaloga)
        Me.GCVN.Controls.Add(Me.txtBrojNaloga)
        Me.GCVN.Controls.Add(Me.lblDatumNaloga)
        Me.GCVN.Controls.Add(Me.lblBrojNaloga)
        Me.GCVN.Controls.Add(Me.LookUpVN)
        Me.GCVN.Controls.Add(Me.lblVN)
        Me.GCVN.Location = New System.Drawing.Point(12, 12)
        Me.GCVN.Name = "GCVN"
        Me.GCVN.Size = New System.Drawing.Size(572, 177)
        Me.GCVN.TabIndex = 0
        Me.GCVN.Text = "naLog"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Image = CType(resources.GetObject("btnPrenesi.Image"), System.Drawing.Image)
        Me.btnPrenesi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrenesi.Location = New System.Drawing.Point(240, 54)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(26, 26)
        Me.btnPrenesi.TabIndex = 18
        Me.btnPrenesi.TabStop = False
        '
        'lblUkupnoIsplaceno
        '
        Me.lblUkupnoIsplaceno.Location = New System.Drawing.Point(371, 140)
        Me.lblUkupnoIsplaceno.Name = "lblUkupnoIsplaceno"
        Me.lblUkupnoIsplaceno.Size = New System.Drawing.Size(92, 13)
        Me.lblUkupnoIsplaceno.TabIndex = 17
        Me.lblUkupnoIsplaceno.Text = "lblUkupnoIsplaceno"
        '
        'lblUkupnoNaplaceno
        '
        Me.lblUkupnoNaplaceno.Location = New System.Drawing.Point(107, 140)
        Me.lblUkupnoNaplaceno.Name = "lblUkupnoNaplaceno"
        Me.lblUkupnoNaplaceno.Size = New System.Drawing.Size(96, 13)
        Me.lblUkupnoNaplaceno.TabIndex = 16
        Me.lblUkupnoNaplaceno.Text = "lblUkupnoNaplaceno"
        '
        'lblIzBlagajne
        '
        Me.lblIzBlagajne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblIzBlagajne.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblIzBlagajne.Location = New System.Drawing.Point(377, 159)
        Me.lblIzBlagajne.Name = "lblIzBlagajne"
        Me.lblIzBlagajne.Size = New System.Drawing.Size(122, 13)
        Me.lblIzBlagajne.TabIndex = 15
        Me.lblIzBlagajne.Text = "lblIzBlagajne"
        '
        'lbluBlagajnu
        '
        Me.lbluBlagajnu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbluBlagajnu.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbluBlagajnu.Location = New System.Drawing.Point(118, 159)
        Me.lbluBlagajnu.Name = "lbluBlagajnu"
        Me.lbluBlagajnu.Size = New System.Drawing.Size(117, 13)
        Me.lbluBlagajnu.TabIndex = 14
        Me.lbluBlagajnu.Text = "lbluBlagajnu"
        '
        'lblPrometBlagajne
        '
        Me.lblPrometBlagajne.Location = New System.Drawing.Point(3, 159)
        Me.lblPrometBlagajne.Name = "lblPrometBlagajne"
        Me.lblPrometBlagajne.Size = New System.Drawing.Size(85, 13)
        Me.lblPrometBlagajne.TabIndex = 13
        Me.lblPrometBlagajne.Text = "lblPrometBlagajne"
        '
        'lblDatumOd
        '
        Me.lblDatumOd.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatumOd.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDatumOd.Location = New System.Drawing.Point(278, 112)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(55, 13)
        Me.lblDatumOd.TabIndex = 11
        Me.lblDatumOd.Text = "lblDatumOd"
        '
        'dePrethodniDatum
        '
        Me.dePrethodniDatum.EditValue = Nothing
        Me.dePrethodniDatum.Enabled = False
        Me.dePrethodniDatum.Location = New System.Drawing.Point(371, 109)
        Me.dePrethodniDatum.Name = "dePrethodniDatum"
        Me.dePrethodniDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.dePrethodniDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dePrethodniDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.dePrethodniDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dePrethodniDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dePrethodniDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dePrethodniDatum.Properties.Mask.EditMask = ""
        Me.dePrethodniDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dePrethodniDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.dePrethodniDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 38, 6, 0)
        Me.dePrethodniDatum.Size = New System.Drawing.Size(128, 20)
        Me.dePrethodniDatum.TabIndex = 12
        '
        'cePrethodniSaldo
        '
        Me.cePrethodniSaldo.Enabled = False
        Me.cePrethodniSaldo.Location = New System.Drawing.Point(107, 109)
        Me.cePrethodniSaldo.Name = "cePrethodniSaldo"
        Me.cePrethodniSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePrethodniSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePrethodniSaldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePrethodniSaldo.Properties.DisplayFormat.FormatString = "n2"
        Me.cePrethodniSaldo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrethodniSaldo.Properties.EditFormat.FormatString = "n2"
        Me.cePrethodniSaldo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrethodniSaldo.Properties.Mask.EditMask = "n2"
        Me.cePrethodniSaldo.Size = New System.Drawing.Size(127, 20)
        Me.cePrethodniSaldo.TabIndex = 10
        '
        'lblPrethodniSaldo
        '
        Me.lblPrethodniSaldo.Location = New System.Drawing.Point(6, 112)
        Me.lblPrethodniSaldo.Name = "lblPrethodniSaldo"
        Me.lblPrethodniSaldo.Size = New System.Drawing.Size(82, 13)
        Me.lblPrethodniSaldo.TabIndex = 9
        Me.lblPrethodniSaldo.Text = "lblPrethodniSaldo"
        '
        'txtKontoBlagajne
        '
        Me.txtKontoBlagajne.EnterMoveNextControl = True
        Me.txtKontoBlagajne.Location = New System.Drawing.Point(107, 83)
        Me.txtKontoBlagajne.Name = "txtKontoBlagajne"
        Me.txtKontoBlagajne.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoBlagajne.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontoBlagajne.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoBlagajne.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontoBlagajne.Properties.MaxLength = 10
        Me.txtKontoBlagajne.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoBlagajne.TabIndex = 7
        '
        'lbnKontoBlagajne
        '
        Me.lbnKontoBlagajne.Location = New System.Drawing.Point(247, 86)
        Me.lbnKontoBlagajne.Name = "lbnKontoBlagajne"
        Me.lbnKontoBlagajne.Size = New System.Drawing.Size(83, 13)
        Me.lbnKontoBlagajne.TabIndex = 8
        Me.lbnKontoBlagajne.Text = "lbnKontoBlagajne"
        '
        'lblKontoBlagajne
        '
        Me.lblKontoBlagajne.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoBlagajne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoBlagajne.Location = New System.Drawing.Point(6, 86)
        Me.lblKontoBlagajne.Name = "lblKontoBlagajne"
        Me.lblKontoBlagajne.Size = New System.Drawing.Size(79, 13)
        Me.lblKontoBlagajne.TabIndex = 6
        Me.lblKontoBlagajne.Text = "lblKontoBlagajne"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(371, 57)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 37, 47, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(128, 20)
        Me.deDatumNaloga.TabIndex = 5
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(107, 57)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(127, 20)
        Me.txtBrojNaloga.TabIndex = 3
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Location = New System.Drawing.Point(278, 60)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(74, 13)
        Me.lblDatumNaloga.TabIndex = 4
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Location = New System.Drawing.Point(6, 60)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(62, 13)
        Me.lblBrojNaloga.TabIndex = 2
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(107, 31)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(392, 20)
        Me.LookUpVN.TabIndex = 1
        '
        'lblVN
        '
        Me.lblVN.Location = New System.Drawing.Point(6, 34)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(23, 13)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "lblVN"
        '
        'GCStavke
        '
        Me.GCStavke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavke.Controls.Add(Me.txtKontoTroska)
        Me.GCStavke.Controls.Add(Me.lbnKonto)
        Me.GCStavke.Controls.Add(Me.lblKontoTroska)
        Me.GCStavke.Controls.Add(Me.lblDok)
        Me.GCStavke.Controls.Add(Me.txtDokument)
        Me.GCStavke.Controls.Add(Me.lblOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblDatumDok)
        Me.GCStavke.Controls.Add(Me.txtOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.deDatumDok)
        Me.GCStavke.Controls.Add(Me.txtPartner)
        Me.GCStavke.Controls.Add(Me.lblObrJed)
        Me.GCStavke.Controls.Add(Me.txtObrJed)
        Me.GCStavke.Controls.Add(Me.lbnObrJed)
        Me.GCStavke.Controls.Add(Me.lbnPartner)
        Me.GCStavke.Controls.Add(Me.lblPartner)
        Me.GCStavke.Controls.Add(Me.cePotrazuje)
        Me.GCStavke.Controls.Add(Me.ceDuguje)
        Me.GCStavke.Controls.Add(Me.lblPotrazuje)
        Me.GCStavke.Controls.Add(Me.lblDuguje)
        Me.GCStavke.Location = New System.Drawing.Point(12, 195)
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(572, 208)
        Me.GCStavke.TabIndex = 1
        Me.GCStavke.Text = "staVKa"
        '
        'txtKontoTroska
        '
        Me.txtKontoTroska.EnterMoveNextControl = True
        Me.txtKontoTroska.Location = New System.Drawing.Point(107, 180)
        Me.txtKontoTroska.Name = "txtKontoTroska"
        Me.txtKontoTroska.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTroska.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontoTroska.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTroska.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontoTroska.Properties.MaxLength = 10
        Me.txtKontoTroska.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoTroska.TabIndex = 17
        '
        'lbnKonto
        '
        Me.lbnKonto.Location = New System.Drawing.Point(247, 183)
        Me.lbnKonto.Name = "lbnKonto"
        Me.lbnKonto.Size = New System.Drawing.Size(42, 13)
        Me.lbnKonto.TabIndex = 18
        Me.lbnKonto.Text = "lbnKonto"
        '
        'lblKontoTroska
        '
        Me.lblKontoTroska.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoTroska.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoTroska.Location = New System.Drawing.Point(6, 183)
        Me.lblKontoTroska.Name = "lblKontoTroska"
        Me.lblKontoTroska.Size = New System.Drawing.Size(70, 13)
        Me.lblKontoTroska.TabIndex = 16
        Me.lblKontoTroska.Text = "lblKontoTroska"
        '
        'lblDok
        '
        Me.lblDok.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblDok.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDok.Location = New System.Drawing.Point(6, 79)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 6
        Me.lblDok.Text = "lblDok"
        '
        'txtDokument
        '
        Me.txtDokument.EditValue = ""
        Me.txtDokument.EnterMoveNextControl = True
        Me.txtDokument.Location = New System.Drawing.Point(107, 76)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDokument.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDokument.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDokument.Properties.MaxLength = 30
        Me.txtDokument.Size = New System.Drawing.Size(127, 20)
        Me.txtDokument.TabIndex = 7
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(6, 157)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(74, 13)
        Me.lblOpisKnjizenja.TabIndex = 14
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'lblDatumDok
        '
        Me.lblDatumDok.Location = New System.Drawing.Point(278, 79)
        Me.lblDatumDok.Name = "lblDatumDok"
        Me.lblDatumDok.Size = New System.Drawing.Size(59, 13)
        Me.lblDatumDok.TabIndex = 8
        Me.lblDatumDok.Text = "lblDatumDok"
        '
        'txtOpisKnjizenja
        '
        Me.txtOpisKnjizenja.EnterMoveNextControl = True
        Me.txtOpisKnjizenja.Location = New System.Drawing.Point(107, 154)
        Me.txtOpisKnjizenja.Name = "txtOpisKnjizenja"
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOpisKnjizenja.Properties.MaxLength = 100
        Me.txtOpisKnjizenja.Size = New System.Drawing.Size(392, 20)
        Me.txtOpisKnjizenja.TabIndex = 15
        '
        'deDatumDok
        '
        Me.deDatumDok.EditValue = Nothing
        Me.deDatumDok.EnterMoveNextControl = True
        Me.deDatumDok.Location = New System.Drawing.Point(371, 76)
        Me.deDatumDok.Name = "deDatumDok"
        Me.deDatumDok.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumDok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumDok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumDok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDok.Properties.Mask.EditMask = ""
        Me.deDatumDok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumDok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumDok.Properties.NullDate = New Date(1939, 7, 7, 16, 38, 20, 0)
        Me.deDatumDok.Size = New System.Drawing.Size(128, 20)
        Me.deDatumDok.TabIndex = 9
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(107, 24)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(127, 20)
        Me.txtPartner.TabIndex = 1
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(6, 53)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 3
        Me.lblObrJed.Text = "lblObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(107, 50)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(127, 20)
        Me.txtObrJed.TabIndex = 4
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(247, 53)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 5
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(247, 27)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 2
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPartner.Location = New System.Drawing.Point(6, 27)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 0
        Me.lblPartner.Text = "lblPartner"
        '
        'cePotrazuje
        '
        Me.cePotrazuje.EnterMoveNextControl = True
        Me.cePotrazuje.Location = New System.Drawing.Point(107, 128)
        Me.cePotrazuje.Name = "cePotrazuje"
        Me.cePotrazuje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotrazuje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotrazuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePotrazuje.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.EditFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.Mask.EditMask = "n2"
        Me.cePotrazuje.Size = New System.Drawing.Size(127, 20)
        Me.cePotrazuje.TabIndex = 13
        '
        'ceDuguje
        '
        Me.ceDuguje.EnterMoveNextControl = True
        Me.ceDuguje.Location = New System.Drawing.Point(107, 102)
        Me.ceDuguje.Name = "ceDuguje"
        Me.ceDuguje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDuguje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDuguje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceDuguje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDuguje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.EditFormat.FormatString = "n2"
        Me.ceDuguje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.Mask.EditMask = "n2"
        Me.ceDuguje.Size = New System.Drawing.Size(127, 20)
        Me.ceDuguje.TabIndex = 11
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Location = New System.Drawing.Point(6, 131)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Size = New System.Drawing.Size(100, 13)
        Me.lblPotrazuje.TabIndex = 12
        Me.lblPotrazuje.Text = "lblIzdatak(Potrazuje)"
        '
        'lblDuguje
        '
        Me.lblDuguje.Location = New System.Drawing.Point(6, 105)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(89, 13)
        Me.lblDuguje.TabIndex = 10
        Me.lblDuguje.Text = "lblPrimitak(Duguje)"
        '
        'GCPDV
        '
        Me.GCPDV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPDV.Controls.Add(Me.LookUpEditShema)
        Me.GCPDV.Controls.Add(Me.lblShemaKnjizenja)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.LookUpPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.lblPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.cePDVIznos)
        Me.GCPDV.Controls.Add(Me.lblPDVIznos)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaIzlaz)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaIzlaz)
        Me.GCPDV.Location = New System.Drawing.Point(12, 439)
        Me.GCPDV.Name = "GCPDV"
        Me.GCPDV.Size = New System.Drawing.Size(572, 143)
        Me.GCPDV.TabIndex = 3
        Me.GCPDV.Text = "pdv"
        Me.GCPDV.Visible = False
        '
        'LookUpEditShema
        '
        Me.LookUpEditShema.EnterMoveNextControl = True
        Me.LookUpEditShema.Location = New System.Drawing.Point(107, 34)
        Me.LookUpEditShema.Name = "LookUpEditShema"
        Me.LookUpEditShema.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpEditShema.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEditShema.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpEditShema.Properties.DropDownRows = 10
        Me.LookUpEditShema.Properties.ImmediatePopup = True
        Me.LookUpEditShema.Properties.NullText = ""
        Me.LookUpEditShema.Properties.ShowFooter = False
        Me.LookUpEditShema.Properties.ShowHeader = False
        Me.LookUpEditShema.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpEditShema.Size = New System.Drawing.Size(392, 20)
        Me.LookUpEditShema.TabIndex = 1
        '
        'lblShemaKnjizenja
        '
        Me.lblShemaKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblShemaKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblShemaKnjizenja.Location = New System.Drawing.Point(6, 37)
        Me.lblShemaKnjizenja.Name = "lblShemaKnjizenja"
        Me.lblShemaKnjizenja.Size = New System.Drawing.Size(85, 13)
        Me.lblShemaKnjizenja.TabIndex = 0
        Me.lblShemaKnjizenja.Text = "lblShemaKnjizenja"
        '
        'ceOsnovicaUlaz
        '
        Me.ceOsnovicaUlaz.EnterMoveNextControl = True
        Me.ceOsnovicaUlaz.Location = New System.Drawing.Point(107, 60)
        Me.ceOsnovicaUlaz.Name = "ceOsnovicaUlaz"
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaUlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaUlaz.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovicaUlaz.TabIndex = 3
        '
        'lblOsnovicaUlaz
        '
        Me.lblOsnovicaUlaz.Location = New System.Drawing.Point(6, 63)
        Me.lblOsnovicaUlaz.Name = "lblOsnovicaUlaz"
        Me.lblOsnovicaUlaz.Size = New System.Drawing.Size(74, 13)
        Me.lblOsnovicaUlaz.TabIndex = 2
        Me.lblOsnovicaUlaz.Text = "lblOsnovicaUlaz"
        '
        'LookUpPDVKnjiga
        '
        Me.LookUpPDVKnjiga.EnterMoveNextControl = True
        Me.LookUpPDVKnjiga.Location = New System.Drawing.Point(107, 86)
        Me.LookUpPDVKnjiga.Name = "LookUpPDVKnjiga"
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpPDVKnjiga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpPDVKnjiga.Properties.DropDownRows = 6
        Me.LookUpPDVKnjiga.Properties.NullText = ""
        Me.LookUpPDVKnjiga.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpPDVKnjiga.Properties.ShowFooter = False
        Me.LookUpPDVKnjiga.Properties.ShowHeader = False
        Me.LookUpPDVKnjiga.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpPDVKnjiga.Size = New System.Drawing.Size(392, 20)
        Me.LookUpPDVKnjiga.TabIndex = 7
        '
        'lblPDVKnjiga
        '
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(6, 89)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(58, 13)
        Me.lblPDVKnjiga.TabIndex = 6
        Me.lblPDVKnjiga.Text = "lblPDVKnjiga"
        '
        'cePDVIznos
        '
        Me.cePDVIznos.EnterMoveNextControl = True
        Me.cePDVIznos.Location = New System.Drawing.Point(371, 60)
        Me.cePDVIznos.Name = "cePDVIznos"
        Me.cePDVIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePDVIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.EditFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.Mask.EditMask = "n2"
        Me.cePDVIznos.Size = New System.Drawing.Size(128, 20)
        Me.cePDVIznos.TabIndex = 5
        '
        'lblPDVIznos
        '
        Me.lblPDVIznos.Location = New System.Drawing.Point(278, 63)
        Me.lblPDVIznos.Name = "lblPDVIznos"
        Me.lblPDVIznos.Size = New System.Drawing.Size(55, 13)
        Me.lblPDVIznos.TabIndex = 4
        Me.lblPDVIznos.Text = "lblPDVIznos"
        '
        'ceOsnovicaIzlaz
        '
        Me.ceOsnovicaIzlaz.EnterMoveNextControl = True
        Me.ceOsnovicaIzlaz.Location = New System.Drawing.Point(107, 112)
        Me.ceOsnovicaIzlaz.Name = "ceOsnovicaIzlaz"
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaIzlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaIzlaz.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovicaIzlaz.TabIndex = 9
        '
        'lblOsnovicaIzlaz
        '
        Me.lblOsnovicaIzlaz.Location = New System.Drawing.Point(6, 115)
        Me.lblOsnovicaIzlaz.Name = "lblOsnovicaIzlaz"
        Me.lblOsnovicaIzlaz.Size = New System.Drawing.Size(76, 13)
        Me.lblOsnovicaIzlaz.TabIndex = 8
        Me.lblOsnovicaIzlaz.Text = "lblOsnovicaIzlaz"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 593)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(488, 593)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 4
        Me.btnSnimi.Text = "snimi"
        '
        'cbKUF
        '
        Me.cbKUF.EnterMoveNextControl = True
        Me.cbKUF.Location = New System.Drawing.Point(12, 410)
        Me.cbKUF.Name = "cbKUF"
        Me.cbKUF.Properties.Caption = "cbKUF"
        Me.cbKUF.Size = New System.Drawing.Size(75, 19)
        Me.cbKUF.TabIndex = 2
        '
        'GKSingleBLForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(596, 637)
        Me.Controls.Add(Me.cbKUF)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCPDV)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCVN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKSingleBLForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKSingleBLForm"
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVN.ResumeLayout(False)
        Me.GCVN.PerformLayout()
        CType(Me.dePrethodniDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePrethodniDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrethodniSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoBlagajne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.txtKontoTroska.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPDV.ResumeLayout(False)
        Me.GCPDV.PerformLayout()
        CType(Me.LookUpEditShema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
