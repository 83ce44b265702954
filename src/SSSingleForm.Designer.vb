<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSSingleForm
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
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokument = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpisKnjizenja = New DevExpress.XtraEditors.TextEdit()
        Me.deDatumDok = New DevExpress.XtraEditors.DateEdit()
        Me.cePotrazuje = New DevExpress.XtraEditors.CalcEdit()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.deDPODatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtDPODani = New DevExpress.XtraEditors.TextEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.txtProtukonto = New DevExpress.XtraEditors.TextEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnProtukonto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.GCDobavljac = New DevExpress.XtraEditors.GroupControl()
        Me.txtKontoPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.cePDVIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPDVIznos = New DevExpress.XtraEditors.LabelControl()
        Me.GCVN = New DevExpress.XtraEditors.GroupControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDobavljac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCDobavljac.SuspendLayout()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVN.SuspendLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCStavke
        '
        Me.GCStavke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavke.Controls.Add(Me.txtSifra)
        Me.GCStavke.Controls.Add(Me.lbnSifra)
        Me.GCStavke.Controls.Add(Me.lblSifra)
        Me.GCStavke.Controls.Add(Me.lblDok)
        Me.GCStavke.Controls.Add(Me.txtDokument)
        Me.GCStavke.Controls.Add(Me.lblOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblDatumDok)
        Me.GCStavke.Controls.Add(Me.txtOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.deDatumDok)
        Me.GCStavke.Controls.Add(Me.cePotrazuje)
        Me.GCStavke.Controls.Add(Me.ceDuguje)
        Me.GCStavke.Controls.Add(Me.lblPotrazuje)
        Me.GCStavke.Controls.Add(Me.lblDuguje)
        Me.GCStavke.Location = New System.Drawing.Point(12, 109)
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(575, 136)
        Me.GCStavke.TabIndex = 1
        Me.GCStavke.Text = "stavka"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(106, 25)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifra.Properties.MaxLength = 10
        Me.txtSifra.Size = New System.Drawing.Size(127, 20)
        Me.txtSifra.TabIndex = 7
        '
        'lbnSifra
        '
        Me.lbnSifra.Location = New System.Drawing.Point(247, 28)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 2
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSifra.Location = New System.Drawing.Point(6, 28)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lblDok
        '
        Me.lblDok.Location = New System.Drawing.Point(6, 54)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 3
        Me.lblDok.Text = "lblDok"
        '
        'txtDokument
        '
        Me.txtDokument.EditValue = ""
        Me.txtDokument.EnterMoveNextControl = True
        Me.txtDokument.Location = New System.Drawing.Point(106, 51)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDokument.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDokument.Properties.MaxLength = 30
        Me.txtDokument.Size = New System.Drawing.Size(127, 20)
        Me.txtDokument.TabIndex = 9
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(6, 106)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(74, 13)
        Me.lblOpisKnjizenja.TabIndex = 23
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'lblDatumDok
        '
        Me.lblDatumDok.Location = New System.Drawing.Point(247, 54)
        Me.lblDatumDok.Name = "lblDatumDok"
        Me.lblDatumDok.Size = New System.Drawing.Size(59, 13)
        Me.lblDatumDok.TabIndex = 5
        Me.lblDatumDok.Text = "lblDatumDok"
        '
        'txtOpisKnjizenja
        '
        Me.txtOpisKnjizenja.EnterMoveNextControl = True
        Me.txtOpisKnjizenja.Location = New System.Drawing.Point(106, 103)
        Me.txtOpisKnjizenja.Name = "txtOpisKnjizenja"
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOpisKnjizenja.Properties.MaxLength = 50
        Me.txtOpisKnjizenja.Size = New System.Drawing.Size(363, 20)
        Me.txtOpisKnjizenja.TabIndex = 21
        '
        'deDatumDok
        '
        Me.deDatumDok.EditValue = Nothing
        Me.deDatumDok.EnterMoveNextControl = True
        Me.deDatumDok.Location = New System.Drawing.Point(343, 51)
        Me.deDatumDok.Name = "deDatumDok"
        Me.deDatumDok.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumDok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumDok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDok.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatumDok.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDatumDok.Properties.Mask.EditMask = ""
        Me.deDatumDok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumDok.Size = New System.Drawing.Size(127, 20)
        Me.deDatumDok.TabIndex = 11
        '
        'cePotrazuje
        '
        Me.cePotrazuje.EnterMoveNextControl = True
        Me.cePotrazuje.Location = New System.Drawing.Point(343, 77)
        Me.cePotrazuje.Name = "cePotrazuje"
        Me.cePotrazuje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotrazuje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotrazuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePotrazuje.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.EditFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.Mask.EditMask = "n2"
        Me.cePotrazuje.Size = New System.Drawing.Size(127, 20)
        Me.cePotrazuje.TabIndex = 15
        '
        'ceDuguje
        '
        Me.ceDuguje.EnterMoveNextControl = True
        Me.ceDuguje.Location = New System.Drawing.Point(106, 77)
        Me.ceDuguje.Name = "ceDuguje"
        Me.ceDuguje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDuguje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDuguje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDuguje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDuguje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.EditFormat.FormatString = "n2"
        Me.ceDuguje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.Mask.EditMask = "n2"
        Me.ceDuguje.Size = New System.Drawing.Size(127, 20)
        Me.ceDuguje.TabIndex = 13
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Location = New System.Drawing.Point(247, 80)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Size = New System.Drawing.Size(56, 13)
        Me.lblPotrazuje.TabIndex = 15
        Me.lblPotrazuje.Text = "lblPotrazuje"
        '
        'lblDuguje
        '
        Me.lblDuguje.Location = New System.Drawing.Point(6, 80)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(44, 13)
        Me.lblDuguje.TabIndex = 13
        Me.lblDuguje.Text = "lblDuguje"
        '
        'deDPODatum
        '
        Me.deDPODatum.EditValue = Nothing
        Me.deDPODatum.EnterMoveNextControl = True
        Me.deDPODatum.Location = New System.Drawing.Point(343, 84)
        Me.deDPODatum.Name = "deDPODatum"
        Me.deDPODatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPODatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPODatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPODatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPODatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPODatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPODatum.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDPODatum.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDPODatum.Properties.Mask.EditMask = ""
        Me.deDPODatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPODatum.Size = New System.Drawing.Size(127, 20)
        Me.deDPODatum.TabIndex = 8
        '
        'txtDPODani
        '
        Me.txtDPODani.EnterMoveNextControl = True
        Me.txtDPODani.Location = New System.Drawing.Point(106, 84)
        Me.txtDPODani.Name = "txtDPODani"
        Me.txtDPODani.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDPODani.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDPODani.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDPODani.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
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
        Me.txtDPODani.Size = New System.Drawing.Size(127, 20)
        Me.txtDPODani.TabIndex = 7
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(6, 87)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 6
        Me.lblDPO.Text = "lblDPO"
        '
        'txtProtukonto
        '
        Me.txtProtukonto.EnterMoveNextControl = True
        Me.txtProtukonto.Location = New System.Drawing.Point(106, 32)
        Me.txtProtukonto.Name = "txtProtukonto"
        Me.txtProtukonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtProtukonto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtProtukonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProtukonto.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtProtukonto.Properties.MaxLength = 10
        Me.txtProtukonto.Size = New System.Drawing.Size(127, 20)
        Me.txtProtukonto.TabIndex = 1
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(106, 58)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(127, 20)
        Me.txtPartner.TabIndex = 4
        '
        'lblProtukonto
        '
        Me.lblProtukonto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProtukonto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProtukonto.Location = New System.Drawing.Point(6, 35)
        Me.lblProtukonto.Name = "lblProtukonto"
        Me.lblProtukonto.Size = New System.Drawing.Size(63, 13)
        Me.lblProtukonto.TabIndex = 0
        Me.lblProtukonto.Text = "lblProtukonto"
        '
        'lbnProtukonto
        '
        Me.lbnProtukonto.Location = New System.Drawing.Point(247, 35)
        Me.lbnProtukonto.Name = "lbnProtukonto"
        Me.lbnProtukonto.Size = New System.Drawing.Size(67, 13)
        Me.lbnProtukonto.TabIndex = 2
        Me.lbnProtukonto.Text = "lbnProtukonto"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(247, 61)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 5
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPartner.Location = New System.Drawing.Point(6, 61)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 3
        Me.lblPartner.Text = "lblPartner"
        '
        'GCDobavljac
        '
        Me.GCDobavljac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCDobavljac.Controls.Add(Me.txtKontoPDV)
        Me.GCDobavljac.Controls.Add(Me.lblKontoPDV)
        Me.GCDobavljac.Controls.Add(Me.lbnKontoPDV)
        Me.GCDobavljac.Controls.Add(Me.cePDVIznos)
        Me.GCDobavljac.Controls.Add(Me.lblPDVIznos)
        Me.GCDobavljac.Controls.Add(Me.txtPartner)
        Me.GCDobavljac.Controls.Add(Me.lblPartner)
        Me.GCDobavljac.Controls.Add(Me.lbnPartner)
        Me.GCDobavljac.Controls.Add(Me.txtProtukonto)
        Me.GCDobavljac.Controls.Add(Me.deDPODatum)
        Me.GCDobavljac.Controls.Add(Me.lblProtukonto)
        Me.GCDobavljac.Controls.Add(Me.txtDPODani)
        Me.GCDobavljac.Controls.Add(Me.lblDPO)
        Me.GCDobavljac.Controls.Add(Me.lbnProtukonto)
        Me.GCDobavljac.Location = New System.Drawing.Point(12, 251)
        Me.GCDobavljac.Name = "GCDobavljac"
        Me.GCDobavljac.Size = New System.Drawing.Size(575, 170)
        Me.GCDobavljac.TabIndex = 2
        Me.GCDobavljac.Text = "dobavljac"
        '
        'txtKontoPDV
        '
        Me.txtKontoPDV.EnterMoveNextControl = True
        Me.txtKontoPDV.Location = New System.Drawing.Point(106, 136)
        Me.txtKontoPDV.Name = "txtKontoPDV"
        Me.txtKontoPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontoPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDV.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontoPDV.Properties.MaxLength = 10
        Me.txtKontoPDV.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoPDV.TabIndex = 12
        '
        'lblKontoPDV
        '
        Me.lblKontoPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPDV.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKontoPDV.Location = New System.Drawing.Point(6, 139)
        Me.lblKontoPDV.Name = "lblKontoPDV"
        Me.lblKontoPDV.Size = New System.Drawing.Size(57, 13)
        Me.lblKontoPDV.TabIndex = 11
        Me.lblKontoPDV.Text = "lblKontoPDV"
        '
        'lbnKontoPDV
        '
        Me.lbnKontoPDV.Location = New System.Drawing.Point(247, 139)
        Me.lbnKontoPDV.Name = "lbnKontoPDV"
        Me.lbnKontoPDV.Size = New System.Drawing.Size(61, 13)
        Me.lbnKontoPDV.TabIndex = 13
        Me.lbnKontoPDV.Text = "lbnKontoPDV"
        '
        'cePDVIznos
        '
        Me.cePDVIznos.EnterMoveNextControl = True
        Me.cePDVIznos.Location = New System.Drawing.Point(106, 110)
        Me.cePDVIznos.Name = "cePDVIznos"
        Me.cePDVIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDVIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.EditFormat.FormatString = "n2"
        Me.cePDVIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVIznos.Properties.Mask.EditMask = "n2"
        Me.cePDVIznos.Size = New System.Drawing.Size(127, 20)
        Me.cePDVIznos.TabIndex = 10
        '
        'lblPDVIznos
        '
        Me.lblPDVIznos.Location = New System.Drawing.Point(6, 113)
        Me.lblPDVIznos.Name = "lblPDVIznos"
        Me.lblPDVIznos.Size = New System.Drawing.Size(55, 13)
        Me.lblPDVIznos.TabIndex = 9
        Me.lblPDVIznos.Text = "lblPDVIznos"
        '
        'GCVN
        '
        Me.GCVN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVN.Controls.Add(Me.deDatumNaloga)
        Me.GCVN.Controls.Add(Me.txtBrojNaloga)
        Me.GCVN.Controls.Add(Me.lblDatumNaloga)
        Me.GCVN.Controls.Add(Me.lblBrojNaloga)
        Me.GCVN.Controls.Add(Me.LookUpVN)
        Me.GCVN.Controls.Add(Me.lblVN)
        Me.GCVN.Location = New System.Drawing.Point(12, 11)
        Me.GCVN.Name = "GCVN"
        Me.GCVN.Size = New System.Drawing.Size(575, 92)
        Me.GCVN.TabIndex = 0
        Me.GCVN.Text = "naLog"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(342, 57)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatumNaloga.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Size = New System.Drawing.Size(127, 20)
        Me.deDatumNaloga.TabIndex = 5
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(106, 57)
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
        Me.lblDatumNaloga.Location = New System.Drawing.Point(246, 60)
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
        Me.LookUpVN.Location = New System.Drawing.Point(106, 31)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(363, 20)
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
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(11, 434)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(490, 434)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 3
        Me.btnSnimi.Text = "snimi"
        '
        'SSSingleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(597, 477)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCDobavljac)
        Me.Controls.Add(Me.GCVN)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(601, 502)
        Me.Name = "SSSingleForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSSingleForm"
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProtukonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCDobavljac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCDobavljac.ResumeLayout(False)
        Me.GCDobavljac.PerformLayout()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVN.ResumeLayout(False)
        Me.GCVN.PerformLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisKnjizenja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatumDok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtProtukonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProtukonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnProtukonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDPODatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDPODani As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePotrazuje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceDuguje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCDobavljac As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cePDVIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCVN As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKontoPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPDV As DevExpress.XtraEditors.LabelControl
End Class
