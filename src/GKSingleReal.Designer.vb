Partial Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSingleReal))
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.MruOpisKnjizenja = New DevExpress.XtraEditors.MRUEdit()
        Me.lblVezni = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokument = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumDok = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumDok = New DevExpress.XtraEditors.DateEdit()
        Me.txtProtukonto = New DevExpress.XtraEditors.TextEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.cePotrazuje = New DevExpress.XtraEditors.CalcEdit()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.GCPDV = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMjestoIzdavanja = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovicaUlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnovicaUlaz = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpPDVKnjiga = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceOsnovicaIzlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.cePDVIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPDVKnjiga = New DevExpress.XtraEditors.LabelControl()
        Me.lblOsnovicaIzlaz = New DevExpress.XtraEditors.LabelControl()
        Me.txtDPODani = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.deDPODatum = New DevExpress.XtraEditors.DateEdit()
        Me.GCVN = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCFakture = New DevExpress.XtraEditors.GroupControl()
        Me.lblFlex = New DevExpress.XtraEditors.LabelControl()
        Me.txtGalrania2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtGalrania1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblObjekat = New DevExpress.XtraEditors.LabelControl()
        Me.cboObjekat = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVr2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblVr1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceVrijednost2 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVrijednost1 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKol5 = New DevExpress.XtraEditors.LabelControl()
        Me.ceKol5 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVr5 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKol4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKol3 = New DevExpress.XtraEditors.LabelControl()
        Me.ceKol4 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVr4 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKol3 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVr3 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKol2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKol1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceKol2 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVr2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVr = New DevExpress.XtraEditors.LabelControl()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.ceKol1 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVr1 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.cboUsluga = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPDV.SuspendLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVN.SuspendLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCFakture.SuspendLayout()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGalrania1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboObjekat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVrijednost2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVrijednost1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVr5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVr4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVr3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblUpozorenje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(133, 480)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(661, 36)
        Me.lblUpozorenje.TabIndex = 16
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'GCStavke
        '
        Me.GCStavke.Controls.Add(Me.MruOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblVezni)
        Me.GCStavke.Controls.Add(Me.txtKonto)
        Me.GCStavke.Controls.Add(Me.lbnKonto)
        Me.GCStavke.Controls.Add(Me.lblKonto)
        Me.GCStavke.Controls.Add(Me.lblDok)
        Me.GCStavke.Controls.Add(Me.txtDokument)
        Me.GCStavke.Controls.Add(Me.lblOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblDatumDok)
        Me.GCStavke.Controls.Add(Me.deDatumDok)
        Me.GCStavke.Controls.Add(Me.txtProtukonto)
        Me.GCStavke.Controls.Add(Me.txtPartner)
        Me.GCStavke.Controls.Add(Me.lblProtukonto)
        Me.GCStavke.Controls.Add(Me.lblObrJed)
        Me.GCStavke.Controls.Add(Me.lbnProtukonto)
        Me.GCStavke.Controls.Add(Me.txtObrJed)
        Me.GCStavke.Controls.Add(Me.lbnObrJed)
        Me.GCStavke.Controls.Add(Me.lbnPartner)
        Me.GCStavke.Controls.Add(Me.lblPartner)
        Me.GCStavke.Controls.Add(Me.cePotrazuje)
        Me.GCStavke.Controls.Add(Me.ceDuguje)
        Me.GCStavke.Controls.Add(Me.lblPotrazuje)
        Me.GCStavke.Controls.Add(Me.lblDuguje)
        Me.GCStavke.Location = New System.Drawing.Point(12, 117)
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(628, 213)
        Me.GCStavke.TabIndex = 12
        '
        'MruOpisKnjizenja
        '
        Me.MruOpisKnjizenja.EnterMoveNextControl = True
        Me.MruOpisKnjizenja.Location = New System.Drawing.Point(115, 157)
        Me.MruOpisKnjizenja.Name = "MruOpisKnjizenja"
        Me.MruOpisKnjizenja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MruOpisKnjizenja.Properties.Appearance.Options.UseFont = True
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Options.UseFont = True
        Me.MruOpisKnjizenja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MruOpisKnjizenja.Properties.MaxLength = 100
        Me.MruOpisKnjizenja.Size = New System.Drawing.Size(497, 20)
        Me.MruOpisKnjizenja.TabIndex = 18
        '
        'lblVezni
        '
        Me.lblVezni.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblVezni.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblVezni.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVezni.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVezni.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVezni.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblVezni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVezni.Location = New System.Drawing.Point(269, 53)
        Me.lblVezni.Name = "lblVezni"
        Me.lblVezni.Size = New System.Drawing.Size(78, 20)
        Me.lblVezni.TabIndex = 25
        Me.lblVezni.Text = "lblVezni"
        '
        'txtKonto
        '
        Me.txtKonto.EnterMoveNextControl = True
        Me.txtKonto.Location = New System.Drawing.Point(115, 27)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKonto.Properties.Appearance.Options.UseFont = True
        Me.txtKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKonto.Properties.MaxLength = 10
        Me.txtKonto.Size = New System.Drawing.Size(148, 20)
        Me.txtKonto.TabIndex = 1
        Me.txtKonto.Tag = "lblKonto"
        '
        'lbnKonto
        '
        Me.lbnKonto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKonto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKonto.Location = New System.Drawing.Point(269, 27)
        Me.lbnKonto.Name = "lbnKonto"
        Me.lbnKonto.Size = New System.Drawing.Size(343, 22)
        Me.lbnKonto.TabIndex = 2
        Me.lbnKonto.Text = "lbnKonto"
        '
        'lblKonto
        '
        Me.lblKonto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKonto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKonto.Location = New System.Drawing.Point(7, 30)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(44, 14)
        Me.lblKonto.TabIndex = 0
        Me.lblKonto.Text = "lblKonto"
        '
        'lblDok
        '
        Me.lblDok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDok.Location = New System.Drawing.Point(7, 55)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(33, 14)
        Me.lblDok.TabIndex = 3
        Me.lblDok.Text = "lblDok"
        '
        'txtDokument
        '
        Me.txtDokument.EditValue = ""
        Me.txtDokument.EnterMoveNextControl = True
        Me.txtDokument.Location = New System.Drawing.Point(115, 53)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDokument.Properties.Appearance.Options.UseFont = True
        Me.txtDokument.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDokument.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDokument.Properties.MaxLength = 30
        Me.txtDokument.Size = New System.Drawing.Size(148, 20)
        Me.txtDokument.TabIndex = 4
        Me.txtDokument.Tag = "lblDok"
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(7, 159)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(81, 14)
        Me.lblOpisKnjizenja.TabIndex = 17
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'lblDatumDok
        '
        Me.lblDatumDok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumDok.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatumDok.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumDok.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatumDok.Location = New System.Drawing.Point(341, 52)
        Me.lblDatumDok.Name = "lblDatumDok"
        Me.lblDatumDok.Size = New System.Drawing.Size(117, 20)
        Me.lblDatumDok.TabIndex = 5
        Me.lblDatumDok.Text = "datum dokumenta:"
        '
        'deDatumDok
        '
        Me.deDatumDok.EditValue = Nothing
        Me.deDatumDok.EnterMoveNextControl = True
        Me.deDatumDok.Location = New System.Drawing.Point(464, 53)
        Me.deDatumDok.Name = "deDatumDok"
        Me.deDatumDok.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumDok.Properties.Appearance.Options.UseFont = True
        Me.deDatumDok.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumDok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumDok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDok.Properties.Mask.EditMask = ""
        Me.deDatumDok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumDok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumDok.Properties.NullDate = New Date(1939, 7, 7, 16, 40, 11, 0)
        Me.deDatumDok.Size = New System.Drawing.Size(148, 20)
        Me.deDatumDok.TabIndex = 6
        Me.deDatumDok.Tag = "lblDatumDok"
        '
        'txtProtukonto
        '
        Me.txtProtukonto.EnterMoveNextControl = True
        Me.txtProtukonto.Location = New System.Drawing.Point(115, 183)
        Me.txtProtukonto.Name = "txtProtukonto"
        Me.txtProtukonto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtProtukonto.Properties.Appearance.Options.UseFont = True
        Me.txtProtukonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtProtukonto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtProtukonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProtukonto.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtProtukonto.Properties.MaxLength = 10
        Me.txtProtukonto.Size = New System.Drawing.Size(148, 20)
        Me.txtProtukonto.TabIndex = 20
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(115, 79)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartner.Properties.Appearance.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(148, 20)
        Me.txtPartner.TabIndex = 8
        Me.txtPartner.Tag = "lblPartner"
        '
        'lblProtukonto
        '
        Me.lblProtukonto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProtukonto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProtukonto.Location = New System.Drawing.Point(7, 186)
        Me.lblProtukonto.Name = "lblProtukonto"
        Me.lblProtukonto.Size = New System.Drawing.Size(73, 14)
        Me.lblProtukonto.TabIndex = 19
        Me.lblProtukonto.Text = "lblProtukonto"
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblObrJed.Location = New System.Drawing.Point(7, 108)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(50, 14)
        Me.lblObrJed.TabIndex = 10
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lbnProtukonto
        '
        Me.lbnProtukonto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnProtukonto.Location = New System.Drawing.Point(269, 186)
        Me.lbnProtukonto.Name = "lbnProtukonto"
        Me.lbnProtukonto.Size = New System.Drawing.Size(78, 14)
        Me.lbnProtukonto.TabIndex = 21
        Me.lbnProtukonto.Text = "lbnProtukonto"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(115, 105)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtObrJed.Properties.Appearance.Options.UseFont = True
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(148, 20)
        Me.txtObrJed.TabIndex = 11
        Me.txtObrJed.Tag = "lblObrJed"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnObrJed.Location = New System.Drawing.Point(269, 108)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(55, 14)
        Me.lbnObrJed.TabIndex = 12
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Location = New System.Drawing.Point(269, 82)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(56, 14)
        Me.lbnPartner.TabIndex = 9
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPartner.Location = New System.Drawing.Point(7, 82)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(51, 14)
        Me.lblPartner.TabIndex = 7
        Me.lblPartner.Text = "lblPartner"
        '
        'cePotrazuje
        '
        Me.cePotrazuje.EnterMoveNextControl = True
        Me.cePotrazuje.Location = New System.Drawing.Point(464, 131)
        Me.cePotrazuje.Name = "cePotrazuje"
        Me.cePotrazuje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePotrazuje.Properties.Appearance.Options.UseFont = True
        Me.cePotrazuje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotrazuje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotrazuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePotrazuje.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.EditFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.Mask.EditMask = "n2"
        Me.cePotrazuje.Size = New System.Drawing.Size(148, 20)
        Me.cePotrazuje.TabIndex = 16
        '
        'ceDuguje
        '
        Me.ceDuguje.EnterMoveNextControl = True
        Me.ceDuguje.Location = New System.Drawing.Point(115, 131)
        Me.ceDuguje.Name = "ceDuguje"
        Me.ceDuguje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceDuguje.Properties.Appearance.Options.UseFont = True
        Me.ceDuguje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDuguje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDuguje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDuguje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDuguje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.EditFormat.FormatString = "n2"
        Me.ceDuguje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.Mask.EditMask = "n2"
        Me.ceDuguje.Size = New System.Drawing.Size(148, 20)
        Me.ceDuguje.TabIndex = 14
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrazuje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPotrazuje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPotrazuje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPotrazuje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPotrazuje.Location = New System.Drawing.Point(326, 131)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Size = New System.Drawing.Size(132, 20)
        Me.lblPotrazuje.TabIndex = 15
        Me.lblPotrazuje.Text = "lblPotrazuje"
        '
        'lblDuguje
        '
        Me.lblDuguje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDuguje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDuguje.Location = New System.Drawing.Point(7, 134)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(50, 14)
        Me.lblDuguje.TabIndex = 13
        Me.lblDuguje.Text = "lblDuguje"
        '
        'GCPDV
        '
        Me.GCPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCPDV.Appearance.Options.UseFont = True
        Me.GCPDV.Controls.Add(Me.LookUpGrad)
        Me.GCPDV.Controls.Add(Me.lblMjestoIzdavanja)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.LookUpPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaIzlaz)
        Me.GCPDV.Controls.Add(Me.cePDVIznos)
        Me.GCPDV.Controls.Add(Me.lblPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaIzlaz)
        Me.GCPDV.Controls.Add(Me.txtDPODani)
        Me.GCPDV.Controls.Add(Me.lblPDVIznos)
        Me.GCPDV.Controls.Add(Me.lblDPO)
        Me.GCPDV.Controls.Add(Me.deDPODatum)
        Me.GCPDV.Location = New System.Drawing.Point(12, 336)
        Me.GCPDV.Name = "GCPDV"
        Me.GCPDV.Size = New System.Drawing.Size(628, 138)
        Me.GCPDV.TabIndex = 13
        Me.GCPDV.Text = "pdv"
        Me.GCPDV.Visible = False
        '
        'LookUpGrad
        '
        Me.LookUpGrad.EnterMoveNextControl = True
        Me.LookUpGrad.Location = New System.Drawing.Point(384, 104)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpGrad.Properties.Appearance.Options.UseFont = True
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.DropDownRows = 6
        Me.LookUpGrad.Properties.ImmediatePopup = True
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpGrad.Size = New System.Drawing.Size(497, 20)
        Me.LookUpGrad.TabIndex = 12
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjestoIzdavanja.Location = New System.Drawing.Point(269, 107)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Size = New System.Drawing.Size(97, 14)
        Me.lblMjestoIzdavanja.TabIndex = 11
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        '
        'ceOsnovicaUlaz
        '
        Me.ceOsnovicaUlaz.EnterMoveNextControl = True
        Me.ceOsnovicaUlaz.Location = New System.Drawing.Point(115, 104)
        Me.ceOsnovicaUlaz.Name = "ceOsnovicaUlaz"
        Me.ceOsnovicaUlaz.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceOsnovicaUlaz.Properties.Appearance.Options.UseFont = True
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaUlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaUlaz.Size = New System.Drawing.Size(148, 20)
        Me.ceOsnovicaUlaz.TabIndex = 10
        '
        'lblOsnovicaUlaz
        '
        Me.lblOsnovicaUlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnovicaUlaz.Location = New System.Drawing.Point(7, 107)
        Me.lblOsnovicaUlaz.Name = "lblOsnovicaUlaz"
        Me.lblOsnovicaUlaz.Size = New System.Drawing.Size(80, 14)
        Me.lblOsnovicaUlaz.TabIndex = 9
        Me.lblOsnovicaUlaz.Text = "lblOsnovicaUlaz"
        '
        'LookUpPDVKnjiga
        '
        Me.LookUpPDVKnjiga.EnterMoveNextControl = True
        Me.LookUpPDVKnjiga.Location = New System.Drawing.Point(115, 52)
        Me.LookUpPDVKnjiga.Name = "LookUpPDVKnjiga"
        Me.LookUpPDVKnjiga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpPDVKnjiga.Properties.Appearance.Options.UseFont = True
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpPDVKnjiga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpPDVKnjiga.Properties.DropDownRows = 6
        Me.LookUpPDVKnjiga.Properties.NullText = ""
        Me.LookUpPDVKnjiga.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpPDVKnjiga.Properties.ShowFooter = False
        Me.LookUpPDVKnjiga.Properties.ShowHeader = False
        Me.LookUpPDVKnjiga.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpPDVKnjiga.Size = New System.Drawing.Size(497, 20)
        Me.LookUpPDVKnjiga.TabIndex = 4
        '
        'ceOsnovicaIzlaz
        '
        Me.ceOsnovicaIzlaz.EnterMoveNextControl = True
        Me.ceOsnovicaIzlaz.Location = New System.Drawing.Point(115, 78)
        Me.ceOsnovicaIzlaz.Name = "ceOsnovicaIzlaz"
        Me.ceOsnovicaIzlaz.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceOsnovicaIzlaz.Properties.Appearance.Options.UseFont = True
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaIzlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaIzlaz.Size = New System.Drawing.Size(148, 20)
        Me.ceOsnovicaIzlaz.TabIndex = 6
        '
        'cePDVIznos
        '
        Me.cePDVIznos.EnterMoveNextControl = True
        Me.cePDVIznos.Location = New System.Drawing.Point(464, 78)
        Me.cePDVIznos.Name = "cePDVIznos"
        Me.cePDVIznos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePDVIznos.Properties.Appearance.Options.UseFont = True
        Me.cePDVIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDVIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.EditFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.Mask.EditMask = "n2"
        Me.cePDVIznos.Size = New System.Drawing.Size(148, 20)
        Me.cePDVIznos.TabIndex = 8
        '
        'lblPDVKnjiga
        '
        Me.lblPDVKnjiga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(7, 55)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(66, 14)
        Me.lblPDVKnjiga.TabIndex = 3
        Me.lblPDVKnjiga.Text = "lblPDVKnjiga"
        '
        'lblOsnovicaIzlaz
        '
        Me.lblOsnovicaIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnovicaIzlaz.Location = New System.Drawing.Point(7, 81)
        Me.lblOsnovicaIzlaz.Name = "lblOsnovicaIzlaz"
        Me.lblOsnovicaIzlaz.Size = New System.Drawing.Size(81, 14)
        Me.lblOsnovicaIzlaz.TabIndex = 5
        Me.lblOsnovicaIzlaz.Text = "lblOsnovicaIzlaz"
        '
        'txtDPODani
        '
        Me.txtDPODani.EnterMoveNextControl = True
        Me.txtDPODani.Location = New System.Drawing.Point(115, 26)
        Me.txtDPODani.Name = "txtDPODani"
        Me.txtDPODani.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDPODani.Properties.Appearance.Options.UseFont = True
        Me.txtDPODani.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDPODani.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDPODani.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDPODani.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDPODani.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDPODani.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDPODani.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDPODani.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDPODani.Properties.EditFormat.FormatString = "n0"
        Me.txtDPODani.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDPODani.Properties.Mask.EditMask = "n0"
        Me.txtDPODani.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDPODani.Properties.Mask.ShowPlaceHolders = False
        Me.txtDPODani.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDPODani.Properties.MaxLength = 3
        Me.txtDPODani.Size = New System.Drawing.Size(148, 20)
        Me.txtDPODani.TabIndex = 1
        '
        'lblPDVIznos
        '
        Me.lblPDVIznos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPDVIznos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPDVIznos.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPDVIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPDVIznos.Location = New System.Drawing.Point(326, 78)
        Me.lblPDVIznos.Name = "lblPDVIznos"
        Me.lblPDVIznos.Size = New System.Drawing.Size(132, 20)
        Me.lblPDVIznos.TabIndex = 7
        Me.lblPDVIznos.Text = "lblPDVIznos"
        '
        'lblDPO
        '
        Me.lblDPO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDPO.Location = New System.Drawing.Point(7, 29)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(35, 14)
        Me.lblDPO.TabIndex = 0
        Me.lblDPO.Text = "lblDPO"
        '
        'deDPODatum
        '
        Me.deDPODatum.EditValue = Nothing
        Me.deDPODatum.EnterMoveNextControl = True
        Me.deDPODatum.Location = New System.Drawing.Point(464, 26)
        Me.deDPODatum.Name = "deDPODatum"
        Me.deDPODatum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDPODatum.Properties.Appearance.Options.UseFont = True
        Me.deDPODatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPODatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPODatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPODatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPODatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPODatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPODatum.Properties.Mask.EditMask = ""
        Me.deDPODatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPODatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPODatum.Properties.NullDate = New Date(1939, 7, 7, 16, 40, 26, 0)
        Me.deDPODatum.Size = New System.Drawing.Size(148, 20)
        Me.deDPODatum.TabIndex = 2
        '
        'GCVN
        '
        Me.GCVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCVN.Appearance.Options.UseFont = True
        Me.GCVN.Controls.Add(Me.btnPrenesi)
        Me.GCVN.Controls.Add(Me.deDatumNaloga)
        Me.GCVN.Controls.Add(Me.txtBrojNaloga)
        Me.GCVN.Controls.Add(Me.lblDatumNaloga)
        Me.GCVN.Controls.Add(Me.lblBrojNaloga)
        Me.GCVN.Controls.Add(Me.LookUpVN)
        Me.GCVN.Controls.Add(Me.lblVN)
        Me.GCVN.Location = New System.Drawing.Point(12, 12)
        Me.GCVN.Name = "GCVN"
        Me.GCVN.Size = New System.Drawing.Size(628, 99)
        Me.GCVN.TabIndex = 11
        Me.GCVN.Text = "naLog"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Image = CType(resources.GetObject("btnPrenesi.Image"), System.Drawing.Image)
        Me.btnPrenesi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrenesi.Location = New System.Drawing.Point(270, 54)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(26, 26)
        Me.btnPrenesi.TabIndex = 6
        Me.btnPrenesi.TabStop = False
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(464, 59)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 58, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 5
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(115, 59)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNaloga.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNaloga.TabIndex = 3
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatumNaloga.Location = New System.Drawing.Point(269, 59)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(189, 20)
        Me.lblDatumNaloga.TabIndex = 4
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojNaloga.Location = New System.Drawing.Point(7, 62)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(68, 14)
        Me.lblBrojNaloga.TabIndex = 2
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(115, 33)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpVN.Properties.Appearance.Options.UseFont = True
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(497, 20)
        Me.LookUpVN.TabIndex = 1
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Location = New System.Drawing.Point(7, 37)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "lblVN"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 482)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(811, 482)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 14
        Me.btnSnimi.Text = "snimi"
        '
        'GCFakture
        '
        Me.GCFakture.Controls.Add(Me.lblFlex)
        Me.GCFakture.Controls.Add(Me.txtGalrania2)
        Me.GCFakture.Controls.Add(Me.txtGalrania1)
        Me.GCFakture.Controls.Add(Me.lblObjekat)
        Me.GCFakture.Controls.Add(Me.cboObjekat)
        Me.GCFakture.Controls.Add(Me.lblVr2)
        Me.GCFakture.Controls.Add(Me.lblVr1)
        Me.GCFakture.Controls.Add(Me.ceVrijednost2)
        Me.GCFakture.Controls.Add(Me.ceVrijednost1)
        Me.GCFakture.Controls.Add(Me.lblKol5)
        Me.GCFakture.Controls.Add(Me.ceKol5)
        Me.GCFakture.Controls.Add(Me.ceVr5)
        Me.GCFakture.Controls.Add(Me.lblKol4)
        Me.GCFakture.Controls.Add(Me.lblKol3)
        Me.GCFakture.Controls.Add(Me.ceKol4)
        Me.GCFakture.Controls.Add(Me.ceVr4)
        Me.GCFakture.Controls.Add(Me.ceKol3)
        Me.GCFakture.Controls.Add(Me.ceVr3)
        Me.GCFakture.Controls.Add(Me.lblKol2)
        Me.GCFakture.Controls.Add(Me.lblKol1)
        Me.GCFakture.Controls.Add(Me.ceKol2)
        Me.GCFakture.Controls.Add(Me.ceVr2)
        Me.GCFakture.Controls.Add(Me.lblVr)
        Me.GCFakture.Controls.Add(Me.lblKol)
        Me.GCFakture.Controls.Add(Me.ceKol1)
        Me.GCFakture.Controls.Add(Me.ceVr1)
        Me.GCFakture.Controls.Add(Me.lblGodina)
        Me.GCFakture.Controls.Add(Me.seGodina)
        Me.GCFakture.Controls.Add(Me.lblMjesec)
        Me.GCFakture.Controls.Add(Me.seMjesec)
        Me.GCFakture.Controls.Add(Me.lblUsluga)
        Me.GCFakture.Controls.Add(Me.cboUsluga)
        Me.GCFakture.Location = New System.Drawing.Point(646, 12)
        Me.GCFakture.Name = "GCFakture"
        Me.GCFakture.Size = New System.Drawing.Size(277, 462)
        Me.GCFakture.TabIndex = 14
        Me.GCFakture.Text = "fakture"
        '
        'lblFlex
        '
        Me.lblFlex.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFlex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFlex.Location = New System.Drawing.Point(5, 428)
        Me.lblFlex.Name = "lblFlex"
        Me.lblFlex.Size = New System.Drawing.Size(21, 14)
        Me.lblFlex.TabIndex = 404
        Me.lblFlex.Text = "Flex"
        '
        'txtGalrania2
        '
        Me.txtGalrania2.EnterMoveNextControl = True
        Me.txtGalrania2.Location = New System.Drawing.Point(162, 425)
        Me.txtGalrania2.Name = "txtGalrania2"
        Me.txtGalrania2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania2.Properties.Appearance.Options.UseFont = True
        Me.txtGalrania2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGalrania2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGalrania2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGalrania2.Properties.MaxLength = 100
        Me.txtGalrania2.Size = New System.Drawing.Size(100, 20)
        Me.txtGalrania2.TabIndex = 32
        Me.txtGalrania2.Tag = "lblKonto"
        '
        'txtGalrania1
        '
        Me.txtGalrania1.EnterMoveNextControl = True
        Me.txtGalrania1.Location = New System.Drawing.Point(59, 425)
        Me.txtGalrania1.Name = "txtGalrania1"
        Me.txtGalrania1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania1.Properties.Appearance.Options.UseFont = True
        Me.txtGalrania1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGalrania1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGalrania1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGalrania1.Properties.MaxLength = 100
        Me.txtGalrania1.Size = New System.Drawing.Size(100, 20)
        Me.txtGalrania1.TabIndex = 31
        Me.txtGalrania1.Tag = "lblKonto"
        '
        'lblObjekat
        '
        Me.lblObjekat.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObjekat.Location = New System.Drawing.Point(5, 173)
        Me.lblObjekat.Name = "lblObjekat"
        Me.lblObjekat.Size = New System.Drawing.Size(54, 14)
        Me.lblObjekat.TabIndex = 90
        Me.lblObjekat.Text = "lblObjekat"
        '
        'cboObjekat
        '
        Me.cboObjekat.EnterMoveNextControl = True
        Me.cboObjekat.Location = New System.Drawing.Point(59, 170)
        Me.cboObjekat.Name = "cboObjekat"
        Me.cboObjekat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cboObjekat.Properties.Appearance.Options.UseFont = True
        Me.cboObjekat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboObjekat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboObjekat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboObjekat.Properties.DropDownRows = 6
        Me.cboObjekat.Properties.NullText = ""
        Me.cboObjekat.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboObjekat.Properties.ShowFooter = False
        Me.cboObjekat.Properties.ShowHeader = False
        Me.cboObjekat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboObjekat.Size = New System.Drawing.Size(203, 20)
        Me.cboObjekat.TabIndex = 18
        '
        'lblVr2
        '
        Me.lblVr2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVr2.Location = New System.Drawing.Point(5, 402)
        Me.lblVr2.Name = "lblVr2"
        Me.lblVr2.Size = New System.Drawing.Size(30, 14)
        Me.lblVr2.TabIndex = 88
        Me.lblVr2.Text = "lblVr2"
        '
        'lblVr1
        '
        Me.lblVr1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVr1.Location = New System.Drawing.Point(5, 376)
        Me.lblVr1.Name = "lblVr1"
        Me.lblVr1.Size = New System.Drawing.Size(30, 14)
        Me.lblVr1.TabIndex = 87
        Me.lblVr1.Text = "lblVr1"
        '
        'ceVrijednost2
        '
        Me.ceVrijednost2.EnterMoveNextControl = True
        Me.ceVrijednost2.Location = New System.Drawing.Point(162, 399)
        Me.ceVrijednost2.Name = "ceVrijednost2"
        Me.ceVrijednost2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVrijednost2.Properties.Appearance.Options.UseFont = True
        Me.ceVrijednost2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVrijednost2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVrijednost2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVrijednost2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVrijednost2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost2.Properties.EditFormat.FormatString = "n2"
        Me.ceVrijednost2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost2.Properties.Mask.EditMask = "n2"
        Me.ceVrijednost2.Properties.Precision = 2
        Me.ceVrijednost2.Size = New System.Drawing.Size(100, 20)
        Me.ceVrijednost2.TabIndex = 30
        '
        'ceVrijednost1
        '
        Me.ceVrijednost1.EnterMoveNextControl = True
        Me.ceVrijednost1.Location = New System.Drawing.Point(162, 373)
        Me.ceVrijednost1.Name = "ceVrijednost1"
        Me.ceVrijednost1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVrijednost1.Properties.Appearance.Options.UseFont = True
        Me.ceVrijednost1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVrijednost1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVrijednost1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVrijednost1.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVrijednost1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost1.Properties.EditFormat.FormatString = "n2"
        Me.ceVrijednost1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednost1.Properties.Mask.EditMask = "n2"
        Me.ceVrijednost1.Properties.Precision = 2
        Me.ceVrijednost1.Size = New System.Drawing.Size(100, 20)
        Me.ceVrijednost1.TabIndex = 29
        '
        'lblKol5
        '
        Me.lblKol5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol5.Location = New System.Drawing.Point(5, 350)
        Me.lblKol5.Name = "lblKol5"
        Me.lblKol5.Size = New System.Drawing.Size(34, 14)
        Me.lblKol5.TabIndex = 84
        Me.lblKol5.Text = "lblKol5"
        '
        'ceKol5
        '
        Me.ceKol5.EnterMoveNextControl = True
        Me.ceKol5.Location = New System.Drawing.Point(59, 347)
        Me.ceKol5.Name = "ceKol5"
        Me.ceKol5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKol5.Properties.Appearance.Options.UseFont = True
        Me.ceKol5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol5.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKol5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol5.Properties.EditFormat.FormatString = "n3"
        Me.ceKol5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol5.Properties.Mask.EditMask = "n3"
        Me.ceKol5.Properties.Precision = 3
        Me.ceKol5.Size = New System.Drawing.Size(100, 20)
        Me.ceKol5.TabIndex = 27
        '
        'ceVr5
        '
        Me.ceVr5.EnterMoveNextControl = True
        Me.ceVr5.Location = New System.Drawing.Point(162, 347)
        Me.ceVr5.Name = "ceVr5"
        Me.ceVr5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVr5.Properties.Appearance.Options.UseFont = True
        Me.ceVr5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVr5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVr5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVr5.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVr5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr5.Properties.EditFormat.FormatString = "n2"
        Me.ceVr5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr5.Properties.Mask.EditMask = "n2"
        Me.ceVr5.Properties.Precision = 2
        Me.ceVr5.Size = New System.Drawing.Size(100, 20)
        Me.ceVr5.TabIndex = 28
        '
        'lblKol4
        '
        Me.lblKol4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol4.Location = New System.Drawing.Point(5, 324)
        Me.lblKol4.Name = "lblKol4"
        Me.lblKol4.Size = New System.Drawing.Size(34, 14)
        Me.lblKol4.TabIndex = 81
        Me.lblKol4.Text = "lblKol4"
        '
        'lblKol3
        '
        Me.lblKol3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol3.Location = New System.Drawing.Point(5, 298)
        Me.lblKol3.Name = "lblKol3"
        Me.lblKol3.Size = New System.Drawing.Size(34, 14)
        Me.lblKol3.TabIndex = 80
        Me.lblKol3.Text = "lblKol3"
        '
        'ceKol4
        '
        Me.ceKol4.EnterMoveNextControl = True
        Me.ceKol4.Location = New System.Drawing.Point(59, 321)
        Me.ceKol4.Name = "ceKol4"
        Me.ceKol4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKol4.Properties.Appearance.Options.UseFont = True
        Me.ceKol4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol4.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKol4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol4.Properties.EditFormat.FormatString = "n3"
        Me.ceKol4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol4.Properties.Mask.EditMask = "n3"
        Me.ceKol4.Properties.Precision = 3
        Me.ceKol4.Size = New System.Drawing.Size(100, 20)
        Me.ceKol4.TabIndex = 25
        '
        'ceVr4
        '
        Me.ceVr4.EnterMoveNextControl = True
        Me.ceVr4.Location = New System.Drawing.Point(162, 321)
        Me.ceVr4.Name = "ceVr4"
        Me.ceVr4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVr4.Properties.Appearance.Options.UseFont = True
        Me.ceVr4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVr4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVr4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVr4.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVr4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr4.Properties.EditFormat.FormatString = "n2"
        Me.ceVr4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr4.Properties.Mask.EditMask = "n2"
        Me.ceVr4.Properties.Precision = 2
        Me.ceVr4.Size = New System.Drawing.Size(100, 20)
        Me.ceVr4.TabIndex = 26
        '
        'ceKol3
        '
        Me.ceKol3.EnterMoveNextControl = True
        Me.ceKol3.Location = New System.Drawing.Point(59, 295)
        Me.ceKol3.Name = "ceKol3"
        Me.ceKol3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKol3.Properties.Appearance.Options.UseFont = True
        Me.ceKol3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol3.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKol3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol3.Properties.EditFormat.FormatString = "n3"
        Me.ceKol3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol3.Properties.Mask.EditMask = "n3"
        Me.ceKol3.Properties.Precision = 3
        Me.ceKol3.Size = New System.Drawing.Size(100, 20)
        Me.ceKol3.TabIndex = 23
        '
        'ceVr3
        '
        Me.ceVr3.EnterMoveNextControl = True
        Me.ceVr3.Location = New System.Drawing.Point(162, 295)
        Me.ceVr3.Name = "ceVr3"
        Me.ceVr3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVr3.Properties.Appearance.Options.UseFont = True
        Me.ceVr3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVr3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVr3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVr3.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVr3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr3.Properties.EditFormat.FormatString = "n2"
        Me.ceVr3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr3.Properties.Mask.EditMask = "n2"
        Me.ceVr3.Properties.Precision = 2
        Me.ceVr3.Size = New System.Drawing.Size(100, 20)
        Me.ceVr3.TabIndex = 24
        '
        'lblKol2
        '
        Me.lblKol2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol2.Location = New System.Drawing.Point(5, 272)
        Me.lblKol2.Name = "lblKol2"
        Me.lblKol2.Size = New System.Drawing.Size(34, 14)
        Me.lblKol2.TabIndex = 75
        Me.lblKol2.Text = "lblKol2"
        '
        'lblKol1
        '
        Me.lblKol1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol1.Location = New System.Drawing.Point(5, 246)
        Me.lblKol1.Name = "lblKol1"
        Me.lblKol1.Size = New System.Drawing.Size(34, 14)
        Me.lblKol1.TabIndex = 74
        Me.lblKol1.Text = "lblKol1"
        '
        'ceKol2
        '
        Me.ceKol2.EnterMoveNextControl = True
        Me.ceKol2.Location = New System.Drawing.Point(59, 269)
        Me.ceKol2.Name = "ceKol2"
        Me.ceKol2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKol2.Properties.Appearance.Options.UseFont = True
        Me.ceKol2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol2.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKol2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol2.Properties.EditFormat.FormatString = "n3"
        Me.ceKol2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol2.Properties.Mask.EditMask = "n3"
        Me.ceKol2.Properties.Precision = 3
        Me.ceKol2.Size = New System.Drawing.Size(100, 20)
        Me.ceKol2.TabIndex = 21
        '
        'ceVr2
        '
        Me.ceVr2.EnterMoveNextControl = True
        Me.ceVr2.Location = New System.Drawing.Point(162, 269)
        Me.ceVr2.Name = "ceVr2"
        Me.ceVr2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVr2.Properties.Appearance.Options.UseFont = True
        Me.ceVr2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVr2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVr2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVr2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVr2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr2.Properties.EditFormat.FormatString = "n2"
        Me.ceVr2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr2.Properties.Mask.EditMask = "n2"
        Me.ceVr2.Properties.Precision = 2
        Me.ceVr2.Size = New System.Drawing.Size(100, 20)
        Me.ceVr2.TabIndex = 22
        '
        'lblVr
        '
        Me.lblVr.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblVr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVr.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVr.Location = New System.Drawing.Point(154, 223)
        Me.lblVr.Name = "lblVr"
        Me.lblVr.Size = New System.Drawing.Size(108, 14)
        Me.lblVr.TabIndex = 71
        Me.lblVr.Text = "lblVr"
        '
        'lblKol
        '
        Me.lblKol.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblKol.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblKol.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKol.Location = New System.Drawing.Point(47, 223)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(89, 14)
        Me.lblKol.TabIndex = 70
        Me.lblKol.Text = "lblKol"
        '
        'ceKol1
        '
        Me.ceKol1.EnterMoveNextControl = True
        Me.ceKol1.Location = New System.Drawing.Point(59, 243)
        Me.ceKol1.Name = "ceKol1"
        Me.ceKol1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKol1.Properties.Appearance.Options.UseFont = True
        Me.ceKol1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol1.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKol1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol1.Properties.EditFormat.FormatString = "n3"
        Me.ceKol1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol1.Properties.Mask.EditMask = "n3"
        Me.ceKol1.Properties.Precision = 3
        Me.ceKol1.Size = New System.Drawing.Size(100, 20)
        Me.ceKol1.TabIndex = 19
        '
        'ceVr1
        '
        Me.ceVr1.EnterMoveNextControl = True
        Me.ceVr1.Location = New System.Drawing.Point(162, 243)
        Me.ceVr1.Name = "ceVr1"
        Me.ceVr1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVr1.Properties.Appearance.Options.UseFont = True
        Me.ceVr1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVr1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVr1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVr1.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVr1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr1.Properties.EditFormat.FormatString = "n2"
        Me.ceVr1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVr1.Properties.Mask.EditMask = "n2"
        Me.ceVr1.Properties.Precision = 2
        Me.ceVr1.Size = New System.Drawing.Size(100, 20)
        Me.ceVr1.TabIndex = 20
        '
        'lblGodina
        '
        Me.lblGodina.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGodina.Location = New System.Drawing.Point(5, 120)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(48, 14)
        Me.lblGodina.TabIndex = 67
        Me.lblGodina.Text = "lblGodina"
        '
        'seGodina
        '
        Me.seGodina.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.EnterMoveNextControl = True
        Me.seGodina.Location = New System.Drawing.Point(162, 118)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seGodina.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seGodina.Properties.IsFloatValue = False
        Me.seGodina.Properties.Mask.EditMask = "N00"
        Me.seGodina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seGodina.Properties.MaxLength = 8
        Me.seGodina.Properties.MaxValue = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.seGodina.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.Size = New System.Drawing.Size(100, 20)
        Me.seGodina.TabIndex = 16
        '
        'lblMjesec
        '
        Me.lblMjesec.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMjesec.Location = New System.Drawing.Point(5, 94)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(48, 14)
        Me.lblMjesec.TabIndex = 65
        Me.lblMjesec.Text = "lblMjesec"
        '
        'seMjesec
        '
        Me.seMjesec.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.EnterMoveNextControl = True
        Me.seMjesec.Location = New System.Drawing.Point(162, 92)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seMjesec.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seMjesec.Properties.IsFloatValue = False
        Me.seMjesec.Properties.Mask.EditMask = "N00"
        Me.seMjesec.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seMjesec.Properties.MaxLength = 8
        Me.seMjesec.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.seMjesec.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.Size = New System.Drawing.Size(100, 20)
        Me.seMjesec.TabIndex = 15
        '
        'lblUsluga
        '
        Me.lblUsluga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUsluga.Location = New System.Drawing.Point(5, 147)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(37, 14)
        Me.lblUsluga.TabIndex = 6
        Me.lblUsluga.Text = "service"
        '
        'cboUsluga
        '
        Me.cboUsluga.EnterMoveNextControl = True
        Me.cboUsluga.Location = New System.Drawing.Point(59, 144)
        Me.cboUsluga.Name = "cboUsluga"
        Me.cboUsluga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cboUsluga.Properties.Appearance.Options.UseFont = True
        Me.cboUsluga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUsluga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUsluga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsluga.Properties.DropDownRows = 20
        Me.cboUsluga.Properties.NullText = ""
        Me.cboUsluga.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboUsluga.Properties.ShowFooter = False
        Me.cboUsluga.Properties.ShowHeader = False
        Me.cboUsluga.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboUsluga.Size = New System.Drawing.Size(203, 20)
        Me.cboUsluga.TabIndex = 17
        '
        'GKSingleReal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 528)
        Me.Controls.Add(Me.GCFakture)
        Me.Controls.Add(Me.lblUpozorenje)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCPDV)
        Me.Controls.Add(Me.GCVN)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKSingleReal"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKSingleReal"
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPDV.ResumeLayout(False)
        Me.GCPDV.PerformLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVN.ResumeLayout(False)
        Me.GCVN.PerformLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCFakture.ResumeLayout(False)
        Me.GCFakture.PerformLayout()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGalrania1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboObjekat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVrijednost2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVrijednost1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVr5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVr4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVr3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
