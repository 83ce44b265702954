Partial Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSingleForm))
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCVN = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.txtDokument = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumDok = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumDok = New DevExpress.XtraEditors.DateEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.cePotrazuje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.txtDPODani = New DevExpress.XtraEditors.TextEdit()
        Me.deDPODatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtProtukonto = New DevExpress.XtraEditors.TextEdit()
        Me.lblProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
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
        Me.lblPDVIznos = New DevExpress.XtraEditors.LabelControl()
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.MruOpisKnjizenja = New DevExpress.XtraEditors.MRUEdit()
        Me.lblVezni = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.txtGalrania2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblFlex = New DevExpress.XtraEditors.LabelControl()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.MRUGalrania1 = New DevExpress.XtraEditors.MRUEdit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVN.SuspendLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPDV.SuspendLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUGalrania1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 485)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 302
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(524, 485)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 301
        Me.btnSnimi.Text = "snimi"
        '
        'GCVN
        '
        Me.GCVN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GCVN.Size = New System.Drawing.Size(624, 99)
        Me.GCVN.TabIndex = 0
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
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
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
        Me.deDatumDok.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 14, 0)
        Me.deDatumDok.Size = New System.Drawing.Size(148, 20)
        Me.deDatumDok.TabIndex = 6
        Me.deDatumDok.Tag = "lblDatumDok"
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
        'lblDPO
        '
        Me.lblDPO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDPO.Appearance.Options.UseFont = True
        Me.lblDPO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDPO.Location = New System.Drawing.Point(7, 29)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(35, 14)
        Me.lblDPO.TabIndex = 0
        Me.lblDPO.Text = "lblDPO"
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
        Me.deDPODatum.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 33, 0)
        Me.deDPODatum.Size = New System.Drawing.Size(148, 20)
        Me.deDPODatum.TabIndex = 2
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
        'GCPDV
        '
        Me.GCPDV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GCPDV.Size = New System.Drawing.Size(624, 138)
        Me.GCPDV.TabIndex = 2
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
        'GCStavke
        '
        Me.GCStavke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GCStavke.Size = New System.Drawing.Size(624, 213)
        Me.GCStavke.TabIndex = 1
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
        Me.lblVezni.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.lblVezni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVezni.Location = New System.Drawing.Point(269, 53)
        Me.lblVezni.Name = "lblVezni"
        Me.lblVezni.Size = New System.Drawing.Size(78, 20)
        Me.lblVezni.TabIndex = 25
        Me.lblVezni.Text = "lblVezni"
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblUpozorenje.Appearance.Options.UseFont = True
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(133, 483)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(374, 16)
        Me.lblUpozorenje.TabIndex = 10
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'txtGalrania2
        '
        Me.txtGalrania2.EnterMoveNextControl = True
        Me.txtGalrania2.Location = New System.Drawing.Point(346, 540)
        Me.txtGalrania2.Name = "txtGalrania2"
        Me.txtGalrania2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania2.Properties.Appearance.Options.UseFont = True
        Me.txtGalrania2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGalrania2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGalrania2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGalrania2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGalrania2.Properties.MaxLength = 100
        Me.txtGalrania2.Size = New System.Drawing.Size(180, 20)
        Me.txtGalrania2.TabIndex = 102
        Me.txtGalrania2.Tag = "lblKonto"
        Me.txtGalrania2.Visible = False
        '
        'lblFlex
        '
        Me.lblFlex.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFlex.Appearance.Options.UseFont = True
        Me.lblFlex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFlex.Location = New System.Drawing.Point(133, 540)
        Me.lblFlex.Name = "lblFlex"
        Me.lblFlex.Size = New System.Drawing.Size(21, 14)
        Me.lblFlex.TabIndex = 403
        Me.lblFlex.Text = "Flex"
        Me.lblFlex.Visible = False
        '
        'lblMjesec
        '
        Me.lblMjesec.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMjesec.Appearance.Options.UseFont = True
        Me.lblMjesec.Location = New System.Drawing.Point(133, 502)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(48, 14)
        Me.lblMjesec.TabIndex = 201
        Me.lblMjesec.Text = "lblMjesec"
        Me.lblMjesec.Visible = False
        '
        'seMjesec
        '
        Me.seMjesec.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.EnterMoveNextControl = True
        Me.seMjesec.Location = New System.Drawing.Point(201, 499)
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
        Me.seMjesec.Size = New System.Drawing.Size(74, 20)
        Me.seMjesec.TabIndex = 202
        Me.seMjesec.Visible = False
        '
        'lblGodina
        '
        Me.lblGodina.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGodina.Appearance.Options.UseFont = True
        Me.lblGodina.Location = New System.Drawing.Point(342, 502)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(48, 14)
        Me.lblGodina.TabIndex = 203
        Me.lblGodina.Text = "lblGodina"
        Me.lblGodina.Visible = False
        '
        'seGodina
        '
        Me.seGodina.EditValue = New Decimal(New Integer() {2017, 0, 0, 0})
        Me.seGodina.EnterMoveNextControl = True
        Me.seGodina.Location = New System.Drawing.Point(396, 499)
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
        Me.seGodina.TabIndex = 204
        Me.seGodina.Visible = False
        '
        'MRUGalrania1
        '
        Me.MRUGalrania1.EnterMoveNextControl = True
        Me.MRUGalrania1.Location = New System.Drawing.Point(136, 540)
        Me.MRUGalrania1.Name = "MRUGalrania1"
        Me.MRUGalrania1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MRUGalrania1.Properties.Appearance.Options.UseFont = True
        Me.MRUGalrania1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRUGalrania1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MRUGalrania1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRUGalrania1.Properties.AppearanceFocused.Options.UseFont = True
        Me.MRUGalrania1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUGalrania1.Properties.MaxLength = 100
        Me.MRUGalrania1.Size = New System.Drawing.Size(180, 20)
        Me.MRUGalrania1.TabIndex = 101
        Me.MRUGalrania1.Tag = "lblKonto"
        Me.MRUGalrania1.Visible = False
        '
        'GKSingleForm
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(648, 531)
        Me.Controls.Add(Me.MRUGalrania1)
        Me.Controls.Add(Me.lblGodina)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.seMjesec)
        Me.Controls.Add(Me.lblFlex)
        Me.Controls.Add(Me.txtGalrania2)
        Me.Controls.Add(Me.lblUpozorenje)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCPDV)
        Me.Controls.Add(Me.GCVN)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKSingleForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(650, 556)
        Me.Name = "GKSingleForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVN.ResumeLayout(False)
        Me.GCVN.PerformLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPDV.ResumeLayout(False)
        Me.GCPDV.PerformLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRUGalrania1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
