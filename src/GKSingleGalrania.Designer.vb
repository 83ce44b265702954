Partial Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSingleGalrania))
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
        Me.GCWebLink = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExcelJOU = New DevExpress.XtraEditors.TextEdit()
        Me.txtExcelEMP = New DevExpress.XtraEditors.TextEdit()
        Me.txt15 = New DevExpress.XtraEditors.TextEdit()
        Me.txt14 = New DevExpress.XtraEditors.TextEdit()
        Me.txt13 = New DevExpress.XtraEditors.TextEdit()
        Me.txt12 = New DevExpress.XtraEditors.TextEdit()
        Me.txt11 = New DevExpress.XtraEditors.TextEdit()
        Me.txt10 = New DevExpress.XtraEditors.TextEdit()
        Me.txt09 = New DevExpress.XtraEditors.TextEdit()
        Me.txt08 = New DevExpress.XtraEditors.TextEdit()
        Me.txt07 = New DevExpress.XtraEditors.TextEdit()
        Me.txt06 = New DevExpress.XtraEditors.TextEdit()
        Me.txt05 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt04 = New DevExpress.XtraEditors.TextEdit()
        Me.txt03 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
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
        CType(Me.GCWebLink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCWebLink.SuspendLayout()
        CType(Me.txtExcelJOU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcelEMP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblUpozorenje.Appearance.Options.UseFont = True
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(133, 480)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(661, 34)
        Me.lblUpozorenje.TabIndex = 21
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
        Me.GCStavke.TabIndex = 18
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
        Me.lblVezni.Appearance.Options.UseFont = True
        Me.lblVezni.Appearance.Options.UseForeColor = True
        Me.lblVezni.Appearance.Options.UseTextOptions = True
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
        Me.lbnKonto.Appearance.Options.UseFont = True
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
        Me.lblKonto.Appearance.Options.UseFont = True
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
        Me.lblDok.Appearance.Options.UseFont = True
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
        Me.lblOpisKnjizenja.Appearance.Options.UseFont = True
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
        Me.lblDatumDok.Appearance.Options.UseFont = True
        Me.lblDatumDok.Appearance.Options.UseTextOptions = True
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
        Me.lblProtukonto.Appearance.Options.UseFont = True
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
        Me.lblObrJed.Appearance.Options.UseFont = True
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
        Me.lbnProtukonto.Appearance.Options.UseFont = True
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
        Me.lbnObrJed.Appearance.Options.UseFont = True
        Me.lbnObrJed.Location = New System.Drawing.Point(269, 108)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(55, 14)
        Me.lbnObrJed.TabIndex = 12
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Appearance.Options.UseFont = True
        Me.lbnPartner.Location = New System.Drawing.Point(269, 82)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(56, 14)
        Me.lbnPartner.TabIndex = 9
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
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
        Me.lblPotrazuje.Appearance.Options.UseFont = True
        Me.lblPotrazuje.Appearance.Options.UseTextOptions = True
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
        Me.lblDuguje.Appearance.Options.UseFont = True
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
        Me.GCPDV.TabIndex = 19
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
        Me.lblMjestoIzdavanja.Appearance.Options.UseFont = True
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
        Me.lblOsnovicaUlaz.Appearance.Options.UseFont = True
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
        Me.lblPDVKnjiga.Appearance.Options.UseFont = True
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(7, 55)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(66, 14)
        Me.lblPDVKnjiga.TabIndex = 3
        Me.lblPDVKnjiga.Text = "lblPDVKnjiga"
        '
        'lblOsnovicaIzlaz
        '
        Me.lblOsnovicaIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnovicaIzlaz.Appearance.Options.UseFont = True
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
        Me.lblPDVIznos.Appearance.Options.UseFont = True
        Me.lblPDVIznos.Appearance.Options.UseTextOptions = True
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
        Me.lblDPO.Appearance.Options.UseFont = True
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
        Me.GCVN.TabIndex = 17
        Me.GCVN.Text = "naLog"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.ImageOptions.Image = CType(resources.GetObject("btnPrenesi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrenesi.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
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
        Me.lblDatumNaloga.Appearance.Options.UseFont = True
        Me.lblDatumNaloga.Appearance.Options.UseTextOptions = True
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
        Me.lblBrojNaloga.Appearance.Options.UseFont = True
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
        Me.lblVN.Appearance.Options.UseFont = True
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
        Me.btnIzlaz.TabIndex = 102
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
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "snimi"
        '
        'GCWebLink
        '
        Me.GCWebLink.Controls.Add(Me.LabelControl15)
        Me.GCWebLink.Controls.Add(Me.LabelControl14)
        Me.GCWebLink.Controls.Add(Me.LabelControl13)
        Me.GCWebLink.Controls.Add(Me.LabelControl12)
        Me.GCWebLink.Controls.Add(Me.LabelControl11)
        Me.GCWebLink.Controls.Add(Me.LabelControl10)
        Me.GCWebLink.Controls.Add(Me.LabelControl9)
        Me.GCWebLink.Controls.Add(Me.LabelControl8)
        Me.GCWebLink.Controls.Add(Me.LabelControl7)
        Me.GCWebLink.Controls.Add(Me.LabelControl6)
        Me.GCWebLink.Controls.Add(Me.LabelControl5)
        Me.GCWebLink.Controls.Add(Me.LabelControl4)
        Me.GCWebLink.Controls.Add(Me.LabelControl3)
        Me.GCWebLink.Controls.Add(Me.txtExcelJOU)
        Me.GCWebLink.Controls.Add(Me.txtExcelEMP)
        Me.GCWebLink.Controls.Add(Me.txt15)
        Me.GCWebLink.Controls.Add(Me.txt14)
        Me.GCWebLink.Controls.Add(Me.txt13)
        Me.GCWebLink.Controls.Add(Me.txt12)
        Me.GCWebLink.Controls.Add(Me.txt11)
        Me.GCWebLink.Controls.Add(Me.txt10)
        Me.GCWebLink.Controls.Add(Me.txt09)
        Me.GCWebLink.Controls.Add(Me.txt08)
        Me.GCWebLink.Controls.Add(Me.txt07)
        Me.GCWebLink.Controls.Add(Me.txt06)
        Me.GCWebLink.Controls.Add(Me.txt05)
        Me.GCWebLink.Controls.Add(Me.LabelControl2)
        Me.GCWebLink.Controls.Add(Me.txt04)
        Me.GCWebLink.Controls.Add(Me.txt03)
        Me.GCWebLink.Controls.Add(Me.LabelControl1)
        Me.GCWebLink.Location = New System.Drawing.Point(646, 12)
        Me.GCWebLink.Name = "GCWebLink"
        Me.GCWebLink.Size = New System.Drawing.Size(277, 462)
        Me.GCWebLink.TabIndex = 50
        Me.GCWebLink.Text = "Web Link"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl15.Location = New System.Drawing.Point(14, 401)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl15.TabIndex = 77
        Me.LabelControl15.Text = "Excel JOU"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl14.Location = New System.Drawing.Point(14, 375)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(55, 14)
        Me.LabelControl14.TabIndex = 76
        Me.LabelControl14.Text = "Excel EMP"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl13.Location = New System.Drawing.Point(14, 349)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl13.TabIndex = 75
        Me.LabelControl13.Text = "15. Future 1"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl12.Location = New System.Drawing.Point(14, 323)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl12.TabIndex = 74
        Me.LabelControl12.Text = "14. User Text"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl11.Location = New System.Drawing.Point(14, 297)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl11.TabIndex = 73
        Me.LabelControl11.Text = "13. Project"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl10.Location = New System.Drawing.Point(14, 271)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl10.TabIndex = 72
        Me.LabelControl10.Text = "12. Function"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl9.Location = New System.Drawing.Point(14, 245)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl9.TabIndex = 71
        Me.LabelControl9.Text = "11. Currency"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl8.Location = New System.Drawing.Point(14, 219)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl8.TabIndex = 70
        Me.LabelControl8.Text = "10. MPG"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl7.Location = New System.Drawing.Point(14, 193)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(103, 14)
        Me.LabelControl7.TabIndex = 69
        Me.LabelControl7.Text = "9.Transaction Corp"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl6.Location = New System.Drawing.Point(14, 167)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(112, 14)
        Me.LabelControl6.TabIndex = 68
        Me.LabelControl6.Text = "8. Location (Market)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl5.Location = New System.Drawing.Point(14, 141)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl5.TabIndex = 67
        Me.LabelControl5.Text = "7. Division"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl4.Location = New System.Drawing.Point(14, 115)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl4.TabIndex = 66
        Me.LabelControl4.Text = "6. Natual Account"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl3.Location = New System.Drawing.Point(14, 89)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "5. Minor Account"
        '
        'txtExcelJOU
        '
        Me.txtExcelJOU.EditValue = ""
        Me.txtExcelJOU.EnterMoveNextControl = True
        Me.txtExcelJOU.Location = New System.Drawing.Point(141, 398)
        Me.txtExcelJOU.Name = "txtExcelJOU"
        Me.txtExcelJOU.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtExcelJOU.Properties.Appearance.Options.UseFont = True
        Me.txtExcelJOU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtExcelJOU.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtExcelJOU.Properties.MaxLength = 16
        Me.txtExcelJOU.Size = New System.Drawing.Size(131, 20)
        Me.txtExcelJOU.TabIndex = 65
        Me.txtExcelJOU.Tag = "lblDok"
        '
        'txtExcelEMP
        '
        Me.txtExcelEMP.EditValue = ""
        Me.txtExcelEMP.EnterMoveNextControl = True
        Me.txtExcelEMP.Location = New System.Drawing.Point(141, 372)
        Me.txtExcelEMP.Name = "txtExcelEMP"
        Me.txtExcelEMP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtExcelEMP.Properties.Appearance.Options.UseFont = True
        Me.txtExcelEMP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtExcelEMP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtExcelEMP.Properties.MaxLength = 16
        Me.txtExcelEMP.Size = New System.Drawing.Size(131, 20)
        Me.txtExcelEMP.TabIndex = 64
        Me.txtExcelEMP.Tag = "lblDok"
        '
        'txt15
        '
        Me.txt15.EditValue = ""
        Me.txt15.EnterMoveNextControl = True
        Me.txt15.Location = New System.Drawing.Point(141, 346)
        Me.txt15.Name = "txt15"
        Me.txt15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt15.Properties.Appearance.Options.UseFont = True
        Me.txt15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt15.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt15.Properties.MaxLength = 16
        Me.txt15.Size = New System.Drawing.Size(131, 20)
        Me.txt15.TabIndex = 63
        Me.txt15.Tag = "lblDok"
        '
        'txt14
        '
        Me.txt14.EditValue = ""
        Me.txt14.EnterMoveNextControl = True
        Me.txt14.Location = New System.Drawing.Point(141, 320)
        Me.txt14.Name = "txt14"
        Me.txt14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt14.Properties.Appearance.Options.UseFont = True
        Me.txt14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt14.Properties.MaxLength = 16
        Me.txt14.Size = New System.Drawing.Size(131, 20)
        Me.txt14.TabIndex = 62
        Me.txt14.Tag = "lblDok"
        '
        'txt13
        '
        Me.txt13.EditValue = ""
        Me.txt13.EnterMoveNextControl = True
        Me.txt13.Location = New System.Drawing.Point(141, 294)
        Me.txt13.Name = "txt13"
        Me.txt13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt13.Properties.Appearance.Options.UseFont = True
        Me.txt13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt13.Properties.MaxLength = 11
        Me.txt13.Size = New System.Drawing.Size(131, 20)
        Me.txt13.TabIndex = 61
        Me.txt13.Tag = "lblDok"
        '
        'txt12
        '
        Me.txt12.EditValue = ""
        Me.txt12.EnterMoveNextControl = True
        Me.txt12.Location = New System.Drawing.Point(141, 268)
        Me.txt12.Name = "txt12"
        Me.txt12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt12.Properties.Appearance.Options.UseFont = True
        Me.txt12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt12.Properties.MaxLength = 5
        Me.txt12.Size = New System.Drawing.Size(131, 20)
        Me.txt12.TabIndex = 60
        Me.txt12.Tag = "lblDok"
        '
        'txt11
        '
        Me.txt11.EditValue = ""
        Me.txt11.EnterMoveNextControl = True
        Me.txt11.Location = New System.Drawing.Point(141, 242)
        Me.txt11.Name = "txt11"
        Me.txt11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt11.Properties.Appearance.Options.UseFont = True
        Me.txt11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt11.Properties.MaxLength = 3
        Me.txt11.Size = New System.Drawing.Size(131, 20)
        Me.txt11.TabIndex = 59
        Me.txt11.Tag = "lblDok"
        '
        'txt10
        '
        Me.txt10.EditValue = ""
        Me.txt10.EnterMoveNextControl = True
        Me.txt10.Location = New System.Drawing.Point(141, 216)
        Me.txt10.Name = "txt10"
        Me.txt10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt10.Properties.Appearance.Options.UseFont = True
        Me.txt10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt10.Properties.MaxLength = 5
        Me.txt10.Size = New System.Drawing.Size(131, 20)
        Me.txt10.TabIndex = 58
        Me.txt10.Tag = "lblDok"
        '
        'txt09
        '
        Me.txt09.EditValue = ""
        Me.txt09.EnterMoveNextControl = True
        Me.txt09.Location = New System.Drawing.Point(141, 190)
        Me.txt09.Name = "txt09"
        Me.txt09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt09.Properties.Appearance.Options.UseFont = True
        Me.txt09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt09.Properties.MaxLength = 4
        Me.txt09.Size = New System.Drawing.Size(131, 20)
        Me.txt09.TabIndex = 57
        Me.txt09.Tag = "lblDok"
        '
        'txt08
        '
        Me.txt08.EditValue = ""
        Me.txt08.EnterMoveNextControl = True
        Me.txt08.Location = New System.Drawing.Point(141, 164)
        Me.txt08.Name = "txt08"
        Me.txt08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt08.Properties.Appearance.Options.UseFont = True
        Me.txt08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt08.Properties.MaxLength = 4
        Me.txt08.Size = New System.Drawing.Size(131, 20)
        Me.txt08.TabIndex = 56
        Me.txt08.Tag = "lblDok"
        '
        'txt07
        '
        Me.txt07.EditValue = ""
        Me.txt07.EnterMoveNextControl = True
        Me.txt07.Location = New System.Drawing.Point(141, 138)
        Me.txt07.Name = "txt07"
        Me.txt07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt07.Properties.Appearance.Options.UseFont = True
        Me.txt07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt07.Properties.MaxLength = 2
        Me.txt07.Size = New System.Drawing.Size(131, 20)
        Me.txt07.TabIndex = 55
        Me.txt07.Tag = "lblDok"
        '
        'txt06
        '
        Me.txt06.EditValue = ""
        Me.txt06.EnterMoveNextControl = True
        Me.txt06.Location = New System.Drawing.Point(141, 112)
        Me.txt06.Name = "txt06"
        Me.txt06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt06.Properties.Appearance.Options.UseFont = True
        Me.txt06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt06.Properties.MaxLength = 3
        Me.txt06.Size = New System.Drawing.Size(131, 20)
        Me.txt06.TabIndex = 54
        Me.txt06.Tag = "lblDok"
        '
        'txt05
        '
        Me.txt05.EditValue = ""
        Me.txt05.EnterMoveNextControl = True
        Me.txt05.Location = New System.Drawing.Point(141, 86)
        Me.txt05.Name = "txt05"
        Me.txt05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt05.Properties.Appearance.Options.UseFont = True
        Me.txt05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt05.Properties.MaxLength = 3
        Me.txt05.Size = New System.Drawing.Size(131, 20)
        Me.txt05.TabIndex = 53
        Me.txt05.Tag = "lblDok"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl2.Location = New System.Drawing.Point(14, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "4. Major Account"
        '
        'txt04
        '
        Me.txt04.EditValue = ""
        Me.txt04.EnterMoveNextControl = True
        Me.txt04.Location = New System.Drawing.Point(141, 60)
        Me.txt04.Name = "txt04"
        Me.txt04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt04.Properties.Appearance.Options.UseFont = True
        Me.txt04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt04.Properties.MaxLength = 3
        Me.txt04.Size = New System.Drawing.Size(131, 20)
        Me.txt04.TabIndex = 52
        Me.txt04.Tag = "lblDok"
        '
        'txt03
        '
        Me.txt03.EditValue = ""
        Me.txt03.EnterMoveNextControl = True
        Me.txt03.Location = New System.Drawing.Point(141, 33)
        Me.txt03.Name = "txt03"
        Me.txt03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt03.Properties.Appearance.Options.UseFont = True
        Me.txt03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt03.Properties.MaxLength = 10
        Me.txt03.Size = New System.Drawing.Size(131, 20)
        Me.txt03.TabIndex = 51
        Me.txt03.Tag = "lblDok"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl1.Location = New System.Drawing.Point(14, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 14)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "3. Cost Center"
        '
        'GKSingleGalrania
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 528)
        Me.Controls.Add(Me.GCWebLink)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.lblUpozorenje)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCPDV)
        Me.Controls.Add(Me.GCVN)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKSingleGalrania"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKSingleGalrania"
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
        CType(Me.GCWebLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCWebLink.ResumeLayout(False)
        Me.GCWebLink.PerformLayout()
        CType(Me.txtExcelJOU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcelEMP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
