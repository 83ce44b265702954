<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKSingleShemaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSingleShemaForm))
        Me.GCVN = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEditShema = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblShemaKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokument = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpisKnjizenja = New DevExpress.XtraEditors.TextEdit()
        Me.deDatumDok = New DevExpress.XtraEditors.DateEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosSaPDV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznosSaPDV = New DevExpress.XtraEditors.LabelControl()
        Me.deDPODatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtDPODani = New DevExpress.XtraEditors.TextEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.GCPDV = New DevExpress.XtraEditors.GroupControl()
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
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVN.SuspendLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditShema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosSaPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPDV.SuspendLayout()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCVN
        '
        Me.GCVN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVN.Controls.Add(Me.btnPrenesi)
        Me.GCVN.Controls.Add(Me.deDatumNaloga)
        Me.GCVN.Controls.Add(Me.txtBrojNaloga)
        Me.GCVN.Controls.Add(Me.lblDatumNaloga)
        Me.GCVN.Controls.Add(Me.lblBrojNaloga)
        Me.GCVN.Controls.Add(Me.LookUpVN)
        Me.GCVN.Controls.Add(Me.lblVN)
        Me.GCVN.Location = New System.Drawing.Point(12, 12)
        Me.GCVN.Name = "GCVN"
        Me.GCVN.Size = New System.Drawing.Size(498, 92)
        Me.GCVN.TabIndex = 0
        Me.GCVN.Text = "naLog"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.ImageOptions.Image = CType(resources.GetObject("btnPrenesi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrenesi.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrenesi.Location = New System.Drawing.Point(239, 54)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(26, 26)
        Me.btnPrenesi.TabIndex = 19
        Me.btnPrenesi.TabStop = False
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(366, 57)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 40, 48, 0)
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
        Me.lblDatumNaloga.Location = New System.Drawing.Point(276, 60)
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
        Me.LookUpVN.Size = New System.Drawing.Size(387, 20)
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
        Me.GCStavke.Controls.Add(Me.lbnPartner)
        Me.GCStavke.Controls.Add(Me.lblPartner)
        Me.GCStavke.Controls.Add(Me.txtPartner)
        Me.GCStavke.Controls.Add(Me.LookUpEditShema)
        Me.GCStavke.Controls.Add(Me.lblShemaKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblDok)
        Me.GCStavke.Controls.Add(Me.txtDokument)
        Me.GCStavke.Controls.Add(Me.lblOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.lblDatumDok)
        Me.GCStavke.Controls.Add(Me.txtOpisKnjizenja)
        Me.GCStavke.Controls.Add(Me.deDatumDok)
        Me.GCStavke.Controls.Add(Me.lblObrJed)
        Me.GCStavke.Controls.Add(Me.txtObrJed)
        Me.GCStavke.Controls.Add(Me.lbnObrJed)
        Me.GCStavke.Controls.Add(Me.ceIznosSaPDV)
        Me.GCStavke.Controls.Add(Me.lblIznosSaPDV)
        Me.GCStavke.Location = New System.Drawing.Point(12, 110)
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(498, 186)
        Me.GCStavke.TabIndex = 1
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Appearance.Options.UseFont = True
        Me.lbnPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnPartner.Location = New System.Drawing.Point(247, 54)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 20
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPartner.Location = New System.Drawing.Point(6, 54)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 19
        Me.lblPartner.Text = "lblPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EditValue = ""
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(106, 51)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 30
        Me.txtPartner.Size = New System.Drawing.Size(127, 20)
        Me.txtPartner.TabIndex = 2
        '
        'LookUpEditShema
        '
        Me.LookUpEditShema.EnterMoveNextControl = True
        Me.LookUpEditShema.Location = New System.Drawing.Point(106, 25)
        Me.LookUpEditShema.Name = "LookUpEditShema"
        Me.LookUpEditShema.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpEditShema.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEditShema.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditShema.Properties.DropDownRows = 10
        Me.LookUpEditShema.Properties.ImmediatePopup = True
        Me.LookUpEditShema.Properties.NullText = ""
        Me.LookUpEditShema.Properties.ShowFooter = False
        Me.LookUpEditShema.Properties.ShowHeader = False
        Me.LookUpEditShema.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpEditShema.Size = New System.Drawing.Size(387, 20)
        Me.LookUpEditShema.TabIndex = 1
        '
        'lblShemaKnjizenja
        '
        Me.lblShemaKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblShemaKnjizenja.Appearance.Options.UseFont = True
        Me.lblShemaKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblShemaKnjizenja.Location = New System.Drawing.Point(6, 28)
        Me.lblShemaKnjizenja.Name = "lblShemaKnjizenja"
        Me.lblShemaKnjizenja.Size = New System.Drawing.Size(85, 13)
        Me.lblShemaKnjizenja.TabIndex = 0
        Me.lblShemaKnjizenja.Text = "lblShemaKnjizenja"
        '
        'lblDok
        '
        Me.lblDok.Location = New System.Drawing.Point(6, 80)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 2
        Me.lblDok.Text = "lblDok"
        '
        'txtDokument
        '
        Me.txtDokument.EditValue = ""
        Me.txtDokument.EnterMoveNextControl = True
        Me.txtDokument.Location = New System.Drawing.Point(106, 77)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDokument.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDokument.Properties.MaxLength = 30
        Me.txtDokument.Size = New System.Drawing.Size(127, 20)
        Me.txtDokument.TabIndex = 3
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKnjizenja.Appearance.Options.UseFont = True
        Me.lblOpisKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(6, 158)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(74, 13)
        Me.lblOpisKnjizenja.TabIndex = 16
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'lblDatumDok
        '
        Me.lblDatumDok.Location = New System.Drawing.Point(276, 80)
        Me.lblDatumDok.Name = "lblDatumDok"
        Me.lblDatumDok.Size = New System.Drawing.Size(59, 13)
        Me.lblDatumDok.TabIndex = 4
        Me.lblDatumDok.Text = "lblDatumDok"
        '
        'txtOpisKnjizenja
        '
        Me.txtOpisKnjizenja.EnterMoveNextControl = True
        Me.txtOpisKnjizenja.Location = New System.Drawing.Point(106, 155)
        Me.txtOpisKnjizenja.Name = "txtOpisKnjizenja"
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOpisKnjizenja.Properties.MaxLength = 100
        Me.txtOpisKnjizenja.Size = New System.Drawing.Size(387, 20)
        Me.txtOpisKnjizenja.TabIndex = 17
        '
        'deDatumDok
        '
        Me.deDatumDok.EditValue = Nothing
        Me.deDatumDok.EnterMoveNextControl = True
        Me.deDatumDok.Location = New System.Drawing.Point(366, 77)
        Me.deDatumDok.Name = "deDatumDok"
        Me.deDatumDok.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumDok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumDok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDok.Properties.Mask.EditMask = ""
        Me.deDatumDok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumDok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumDok.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 4, 0)
        Me.deDatumDok.Size = New System.Drawing.Size(127, 20)
        Me.deDatumDok.TabIndex = 5
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(6, 106)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 6
        Me.lblObrJed.Text = "lblObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(106, 103)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 4
        Me.txtObrJed.Size = New System.Drawing.Size(127, 20)
        Me.txtObrJed.TabIndex = 7
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(247, 106)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 8
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'ceIznosSaPDV
        '
        Me.ceIznosSaPDV.EnterMoveNextControl = True
        Me.ceIznosSaPDV.Location = New System.Drawing.Point(106, 129)
        Me.ceIznosSaPDV.Name = "ceIznosSaPDV"
        Me.ceIznosSaPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosSaPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosSaPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosSaPDV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosSaPDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSaPDV.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosSaPDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSaPDV.Properties.Mask.EditMask = "n2"
        Me.ceIznosSaPDV.Size = New System.Drawing.Size(127, 20)
        Me.ceIznosSaPDV.TabIndex = 12
        '
        'lblIznosSaPDV
        '
        Me.lblIznosSaPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblIznosSaPDV.Appearance.Options.UseFont = True
        Me.lblIznosSaPDV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIznosSaPDV.Location = New System.Drawing.Point(6, 132)
        Me.lblIznosSaPDV.Name = "lblIznosSaPDV"
        Me.lblIznosSaPDV.Size = New System.Drawing.Size(67, 13)
        Me.lblIznosSaPDV.TabIndex = 11
        Me.lblIznosSaPDV.Text = "lblIznosSaPDV"
        '
        'deDPODatum
        '
        Me.deDPODatum.EditValue = Nothing
        Me.deDPODatum.EnterMoveNextControl = True
        Me.deDPODatum.Location = New System.Drawing.Point(366, 24)
        Me.deDPODatum.Name = "deDPODatum"
        Me.deDPODatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPODatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPODatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPODatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPODatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPODatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPODatum.Properties.Mask.EditMask = ""
        Me.deDPODatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPODatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPODatum.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 17, 0)
        Me.deDPODatum.Size = New System.Drawing.Size(127, 20)
        Me.deDPODatum.TabIndex = 2
        '
        'txtDPODani
        '
        Me.txtDPODani.EnterMoveNextControl = True
        Me.txtDPODani.Location = New System.Drawing.Point(106, 24)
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
        Me.txtDPODani.TabIndex = 1
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(6, 27)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 0
        Me.lblDPO.Text = "lblDPO"
        '
        'GCPDV
        '
        Me.GCPDV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaUlaz)
        Me.GCPDV.Controls.Add(Me.LookUpPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.lblPDVKnjiga)
        Me.GCPDV.Controls.Add(Me.cePDVIznos)
        Me.GCPDV.Controls.Add(Me.lblPDVIznos)
        Me.GCPDV.Controls.Add(Me.ceOsnovicaIzlaz)
        Me.GCPDV.Controls.Add(Me.lblOsnovicaIzlaz)
        Me.GCPDV.Controls.Add(Me.txtDPODani)
        Me.GCPDV.Controls.Add(Me.lblDPO)
        Me.GCPDV.Controls.Add(Me.deDPODatum)
        Me.GCPDV.Location = New System.Drawing.Point(12, 302)
        Me.GCPDV.Name = "GCPDV"
        Me.GCPDV.Size = New System.Drawing.Size(498, 133)
        Me.GCPDV.TabIndex = 2
        Me.GCPDV.Text = "pdv"
        '
        'ceOsnovicaUlaz
        '
        Me.ceOsnovicaUlaz.EnterMoveNextControl = True
        Me.ceOsnovicaUlaz.Location = New System.Drawing.Point(106, 76)
        Me.ceOsnovicaUlaz.Name = "ceOsnovicaUlaz"
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaUlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaUlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaUlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaUlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaUlaz.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovicaUlaz.TabIndex = 6
        '
        'lblOsnovicaUlaz
        '
        Me.lblOsnovicaUlaz.Location = New System.Drawing.Point(6, 79)
        Me.lblOsnovicaUlaz.Name = "lblOsnovicaUlaz"
        Me.lblOsnovicaUlaz.Size = New System.Drawing.Size(74, 13)
        Me.lblOsnovicaUlaz.TabIndex = 5
        Me.lblOsnovicaUlaz.Text = "lblOsnovicaUlaz"
        '
        'LookUpPDVKnjiga
        '
        Me.LookUpPDVKnjiga.EnterMoveNextControl = True
        Me.LookUpPDVKnjiga.Location = New System.Drawing.Point(106, 50)
        Me.LookUpPDVKnjiga.Name = "LookUpPDVKnjiga"
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpPDVKnjiga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpPDVKnjiga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpPDVKnjiga.Properties.DropDownRows = 6
        Me.LookUpPDVKnjiga.Properties.NullText = ""
        Me.LookUpPDVKnjiga.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpPDVKnjiga.Properties.ShowFooter = False
        Me.LookUpPDVKnjiga.Properties.ShowHeader = False
        Me.LookUpPDVKnjiga.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpPDVKnjiga.Size = New System.Drawing.Size(387, 20)
        Me.LookUpPDVKnjiga.TabIndex = 4
        '
        'lblPDVKnjiga
        '
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(6, 53)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(58, 13)
        Me.lblPDVKnjiga.TabIndex = 3
        Me.lblPDVKnjiga.Text = "lblPDVKnjiga"
        '
        'cePDVIznos
        '
        Me.cePDVIznos.EnterMoveNextControl = True
        Me.cePDVIznos.Location = New System.Drawing.Point(366, 76)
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
        Me.cePDVIznos.TabIndex = 8
        '
        'lblPDVIznos
        '
        Me.lblPDVIznos.Location = New System.Drawing.Point(276, 79)
        Me.lblPDVIznos.Name = "lblPDVIznos"
        Me.lblPDVIznos.Size = New System.Drawing.Size(55, 13)
        Me.lblPDVIznos.TabIndex = 7
        Me.lblPDVIznos.Text = "lblPDVIznos"
        '
        'ceOsnovicaIzlaz
        '
        Me.ceOsnovicaIzlaz.EnterMoveNextControl = True
        Me.ceOsnovicaIzlaz.Location = New System.Drawing.Point(106, 102)
        Me.ceOsnovicaIzlaz.Name = "ceOsnovicaIzlaz"
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaIzlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaIzlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaIzlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaIzlaz.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaIzlaz.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovicaIzlaz.TabIndex = 10
        '
        'lblOsnovicaIzlaz
        '
        Me.lblOsnovicaIzlaz.Location = New System.Drawing.Point(6, 105)
        Me.lblOsnovicaIzlaz.Name = "lblOsnovicaIzlaz"
        Me.lblOsnovicaIzlaz.Size = New System.Drawing.Size(76, 13)
        Me.lblOsnovicaIzlaz.TabIndex = 9
        Me.lblOsnovicaIzlaz.Text = "lblOsnovicaIzlaz"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 444)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(414, 444)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 3
        Me.btnSnimi.Text = "snimi"
        '
        'GKSingleShemaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(522, 484)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCPDV)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCVN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKSingleShemaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKSingleShemaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKSingleShemaForm"
        CType(Me.GCVN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVN.ResumeLayout(False)
        Me.GCVN.PerformLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditShema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosSaPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPODatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPDV.ResumeLayout(False)
        Me.GCPDV.PerformLayout()
        CType(Me.ceOsnovicaUlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCVN As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblShemaKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDokument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisKnjizenja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatumDok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDPODatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDPODani As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosSaPDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznosSaPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPDV As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceOsnovicaUlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblOsnovicaUlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpPDVKnjiga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPDVKnjiga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePDVIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOsnovicaIzlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblOsnovicaIzlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpEditShema As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
End Class
