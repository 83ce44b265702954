<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenDobavSetovanjeArtikla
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavSetovanjeArtikla))
        Me.lblRowHandleCjenDobav2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblReferentniID = New DevExpress.XtraEditors.LabelControl()
        Me.lbnOriginalBrojCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.rgNacinCijenaCjen = New DevExpress.XtraEditors.RadioGroup()
        Me.ceMPCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceMarzaPosCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMarzaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceNCNetoCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNCNetoCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifraCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKataloskiCjen = New DevExpress.XtraEditors.LabelControl()
        Me.chkProdajnaCijenaFiksiranaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.cePopustPosCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustPosCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceNCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.chkReferentnaCijenaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDogovorenaCijenaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNazivArtiklaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiCjen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazCjen = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.rgNacinCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPosCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNCNetoCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProdajnaCijenaFiksiranaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPosCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReferentnaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDogovorenaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRowHandleCjenDobav2
        '
        Me.lblRowHandleCjenDobav2.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblRowHandleCjenDobav2.Location = New System.Drawing.Point(459, 67)
        Me.lblRowHandleCjenDobav2.Name = "lblRowHandleCjenDobav2"
        Me.lblRowHandleCjenDobav2.Size = New System.Drawing.Size(123, 13)
        Me.lblRowHandleCjenDobav2.TabIndex = 56
        Me.lblRowHandleCjenDobav2.Text = "lblRowHandleCjenDobav2"
        Me.lblRowHandleCjenDobav2.Visible = False
        '
        'lblReferentniID
        '
        Me.lblReferentniID.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblReferentniID.Location = New System.Drawing.Point(459, 87)
        Me.lblReferentniID.Name = "lblReferentniID"
        Me.lblReferentniID.Size = New System.Drawing.Size(72, 13)
        Me.lblReferentniID.TabIndex = 55
        Me.lblReferentniID.Text = "lblReferentniID"
        Me.lblReferentniID.Visible = False
        '
        'lbnOriginalBrojCjen
        '
        Me.lbnOriginalBrojCjen.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnOriginalBrojCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnOriginalBrojCjen.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnOriginalBrojCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnOriginalBrojCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnOriginalBrojCjen.Location = New System.Drawing.Point(370, 12)
        Me.lbnOriginalBrojCjen.Name = "lbnOriginalBrojCjen"
        Me.lbnOriginalBrojCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnOriginalBrojCjen.Size = New System.Drawing.Size(202, 22)
        Me.lbnOriginalBrojCjen.TabIndex = 54
        Me.lbnOriginalBrojCjen.Text = "lbnOriginalBrojCjen"
        '
        'lblTarifaCjen
        '
        Me.lblTarifaCjen.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblTarifaCjen.Location = New System.Drawing.Point(358, 87)
        Me.lblTarifaCjen.Name = "lblTarifaCjen"
        Me.lblTarifaCjen.Size = New System.Drawing.Size(60, 13)
        Me.lblTarifaCjen.TabIndex = 53
        Me.lblTarifaCjen.Text = "lblTarifaCjen"
        Me.lblTarifaCjen.Visible = False
        '
        'rgNacinCijenaCjen
        '
        Me.rgNacinCijenaCjen.EditValue = CType(1, Byte)
        Me.rgNacinCijenaCjen.EnterMoveNextControl = True
        Me.rgNacinCijenaCjen.Location = New System.Drawing.Point(351, 107)
        Me.rgNacinCijenaCjen.Name = "rgNacinCijenaCjen"
        Me.rgNacinCijenaCjen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNacinCijenaCjen.Properties.Appearance.Options.UseBackColor = True
        Me.rgNacinCijenaCjen.Properties.Columns = 2
        Me.rgNacinCijenaCjen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "vp režim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "mprežim")})
        Me.rgNacinCijenaCjen.Size = New System.Drawing.Size(226, 28)
        Me.rgNacinCijenaCjen.TabIndex = 52
        '
        'ceMPCCjen
        '
        Me.ceMPCCjen.EnterMoveNextControl = True
        Me.ceMPCCjen.Location = New System.Drawing.Point(351, 193)
        Me.ceMPCCjen.Name = "ceMPCCjen"
        Me.ceMPCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMPCCjen.Properties.Appearance.Options.UseFont = True
        Me.ceMPCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCCjen.Properties.Mask.EditMask = "n2"
        Me.ceMPCCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceMPCCjen.TabIndex = 51
        '
        'lblMPCCjen
        '
        Me.lblMPCCjen.Location = New System.Drawing.Point(287, 196)
        Me.lblMPCCjen.Name = "lblMPCCjen"
        Me.lblMPCCjen.Size = New System.Drawing.Size(53, 13)
        Me.lblMPCCjen.TabIndex = 50
        Me.lblMPCCjen.Text = "lblMPCCjen"
        '
        'ceVPCCjen
        '
        Me.ceVPCCjen.EnterMoveNextControl = True
        Me.ceVPCCjen.Location = New System.Drawing.Point(351, 167)
        Me.ceVPCCjen.Name = "ceVPCCjen"
        Me.ceVPCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVPCCjen.Properties.Appearance.Options.UseFont = True
        Me.ceVPCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCCjen.Properties.Mask.EditMask = "n2"
        Me.ceVPCCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceVPCCjen.TabIndex = 49
        '
        'lblVPCCjen
        '
        Me.lblVPCCjen.Location = New System.Drawing.Point(287, 170)
        Me.lblVPCCjen.Name = "lblVPCCjen"
        Me.lblVPCCjen.Size = New System.Drawing.Size(51, 13)
        Me.lblVPCCjen.TabIndex = 48
        Me.lblVPCCjen.Text = "lblVPCCjen"
        '
        'ceMarzaPosCjen
        '
        Me.ceMarzaPosCjen.EnterMoveNextControl = True
        Me.ceMarzaPosCjen.Location = New System.Drawing.Point(351, 141)
        Me.ceMarzaPosCjen.Name = "ceMarzaPosCjen"
        Me.ceMarzaPosCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMarzaPosCjen.Properties.Appearance.Options.UseFont = True
        Me.ceMarzaPosCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPosCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPosCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPosCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPosCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPosCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosCjen.Properties.Mask.EditMask = "n2"
        Me.ceMarzaPosCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceMarzaPosCjen.TabIndex = 47
        '
        'lblMarzaCjen
        '
        Me.lblMarzaCjen.Location = New System.Drawing.Point(287, 144)
        Me.lblMarzaCjen.Name = "lblMarzaCjen"
        Me.lblMarzaCjen.Size = New System.Drawing.Size(61, 13)
        Me.lblMarzaCjen.TabIndex = 46
        Me.lblMarzaCjen.Text = "lblMarzaCjen"
        '
        'ceNCNetoCjen
        '
        Me.ceNCNetoCjen.Enabled = False
        Me.ceNCNetoCjen.EnterMoveNextControl = True
        Me.ceNCNetoCjen.Location = New System.Drawing.Point(131, 193)
        Me.ceNCNetoCjen.Name = "ceNCNetoCjen"
        Me.ceNCNetoCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceNCNetoCjen.Properties.Appearance.Options.UseFont = True
        Me.ceNCNetoCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNCNetoCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNCNetoCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNCNetoCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNCNetoCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCNetoCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceNCNetoCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCNetoCjen.Properties.Mask.EditMask = "n2"
        Me.ceNCNetoCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceNCNetoCjen.TabIndex = 45
        Me.ceNCNetoCjen.Visible = False
        '
        'lblNCNetoCjen
        '
        Me.lblNCNetoCjen.Location = New System.Drawing.Point(38, 196)
        Me.lblNCNetoCjen.Name = "lblNCNetoCjen"
        Me.lblNCNetoCjen.Size = New System.Drawing.Size(69, 13)
        Me.lblNCNetoCjen.TabIndex = 44
        Me.lblNCNetoCjen.Text = "lblNCNetoCjen"
        Me.lblNCNetoCjen.Visible = False
        '
        'lbnSifraCjen
        '
        Me.lbnSifraCjen.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifraCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifraCjen.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifraCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnSifraCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifraCjen.Location = New System.Drawing.Point(12, 12)
        Me.lbnSifraCjen.Name = "lbnSifraCjen"
        Me.lbnSifraCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnSifraCjen.Size = New System.Drawing.Size(144, 22)
        Me.lbnSifraCjen.TabIndex = 34
        Me.lbnSifraCjen.Text = "lbnSifraCjen"
        '
        'lbnKataloskiCjen
        '
        Me.lbnKataloskiCjen.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKataloskiCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKataloskiCjen.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKataloskiCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnKataloskiCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKataloskiCjen.Location = New System.Drawing.Point(162, 12)
        Me.lbnKataloskiCjen.Name = "lbnKataloskiCjen"
        Me.lbnKataloskiCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnKataloskiCjen.Size = New System.Drawing.Size(202, 22)
        Me.lbnKataloskiCjen.TabIndex = 35
        Me.lbnKataloskiCjen.Text = "lbnKataloskiCjen"
        '
        'chkProdajnaCijenaFiksiranaCjen
        '
        Me.chkProdajnaCijenaFiksiranaCjen.EnterMoveNextControl = True
        Me.chkProdajnaCijenaFiksiranaCjen.Location = New System.Drawing.Point(36, 117)
        Me.chkProdajnaCijenaFiksiranaCjen.Name = "chkProdajnaCijenaFiksiranaCjen"
        Me.chkProdajnaCijenaFiksiranaCjen.Properties.Caption = "chkProdajnaCijenaFiksiranaCjen"
        Me.chkProdajnaCijenaFiksiranaCjen.Size = New System.Drawing.Size(305, 19)
        Me.chkProdajnaCijenaFiksiranaCjen.TabIndex = 39
        '
        'cePopustPosCjen
        '
        Me.cePopustPosCjen.Enabled = False
        Me.cePopustPosCjen.EnterMoveNextControl = True
        Me.cePopustPosCjen.Location = New System.Drawing.Point(131, 167)
        Me.cePopustPosCjen.Name = "cePopustPosCjen"
        Me.cePopustPosCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePopustPosCjen.Properties.Appearance.Options.UseFont = True
        Me.cePopustPosCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPosCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPosCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPosCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPosCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPosCjen.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPosCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPosCjen.Properties.Mask.EditMask = "n2"
        Me.cePopustPosCjen.Size = New System.Drawing.Size(124, 20)
        Me.cePopustPosCjen.TabIndex = 43
        Me.cePopustPosCjen.Visible = False
        '
        'lblPopustPosCjen
        '
        Me.lblPopustPosCjen.Location = New System.Drawing.Point(38, 170)
        Me.lblPopustPosCjen.Name = "lblPopustPosCjen"
        Me.lblPopustPosCjen.Size = New System.Drawing.Size(82, 13)
        Me.lblPopustPosCjen.TabIndex = 42
        Me.lblPopustPosCjen.Text = "lblPopustPosCjen"
        Me.lblPopustPosCjen.Visible = False
        '
        'ceNCCjen
        '
        Me.ceNCCjen.Enabled = False
        Me.ceNCCjen.EnterMoveNextControl = True
        Me.ceNCCjen.Location = New System.Drawing.Point(131, 141)
        Me.ceNCCjen.Name = "ceNCCjen"
        Me.ceNCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceNCCjen.Properties.Appearance.Options.UseFont = True
        Me.ceNCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNCCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceNCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCCjen.Properties.Mask.EditMask = "n2"
        Me.ceNCCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceNCCjen.TabIndex = 41
        '
        'lblNCCjen
        '
        Me.lblNCCjen.Location = New System.Drawing.Point(38, 144)
        Me.lblNCCjen.Name = "lblNCCjen"
        Me.lblNCCjen.Size = New System.Drawing.Size(46, 13)
        Me.lblNCCjen.TabIndex = 40
        Me.lblNCCjen.Text = "lblNCCjen"
        '
        'chkReferentnaCijenaCjen
        '
        Me.chkReferentnaCijenaCjen.EnterMoveNextControl = True
        Me.chkReferentnaCijenaCjen.Location = New System.Drawing.Point(36, 92)
        Me.chkReferentnaCijenaCjen.Name = "chkReferentnaCijenaCjen"
        Me.chkReferentnaCijenaCjen.Properties.Caption = "chkReferentnaCijenaCjen"
        Me.chkReferentnaCijenaCjen.Size = New System.Drawing.Size(305, 19)
        Me.chkReferentnaCijenaCjen.TabIndex = 38
        '
        'chkDogovorenaCijenaCjen
        '
        Me.chkDogovorenaCijenaCjen.EnterMoveNextControl = True
        Me.chkDogovorenaCijenaCjen.Location = New System.Drawing.Point(36, 67)
        Me.chkDogovorenaCijenaCjen.Name = "chkDogovorenaCijenaCjen"
        Me.chkDogovorenaCijenaCjen.Properties.Caption = "chkDogovorenaCijenaCjen"
        Me.chkDogovorenaCijenaCjen.Size = New System.Drawing.Size(305, 19)
        Me.chkDogovorenaCijenaCjen.TabIndex = 37
        '
        'lblNazivArtiklaCjen
        '
        Me.lblNazivArtiklaCjen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNazivArtiklaCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazivArtiklaCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNazivArtiklaCjen.Location = New System.Drawing.Point(28, 35)
        Me.lblNazivArtiklaCjen.Name = "lblNazivArtiklaCjen"
        Me.lblNazivArtiklaCjen.Size = New System.Drawing.Size(557, 26)
        Me.lblNazivArtiklaCjen.TabIndex = 36
        Me.lblNazivArtiklaCjen.Text = "lblNazivArtiklaCjen"
        '
        'btnSnimiCjen
        '
        Me.btnSnimiCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiCjen.Location = New System.Drawing.Point(474, 228)
        Me.btnSnimiCjen.Name = "btnSnimiCjen"
        Me.btnSnimiCjen.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimiCjen.TabIndex = 57
        Me.btnSnimiCjen.Text = "snimI"
        '
        'btnOtkazCjen
        '
        Me.btnOtkazCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazCjen.Location = New System.Drawing.Point(12, 228)
        Me.btnOtkazCjen.Name = "btnOtkazCjen"
        Me.btnOtkazCjen.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazCjen.TabIndex = 58
        Me.btnOtkazCjen.Text = "otaz"
        '
        'CjenDobavSetovanjeArtikla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 272)
        Me.Controls.Add(Me.btnSnimiCjen)
        Me.Controls.Add(Me.btnOtkazCjen)
        Me.Controls.Add(Me.lblRowHandleCjenDobav2)
        Me.Controls.Add(Me.lblReferentniID)
        Me.Controls.Add(Me.lbnOriginalBrojCjen)
        Me.Controls.Add(Me.lblTarifaCjen)
        Me.Controls.Add(Me.rgNacinCijenaCjen)
        Me.Controls.Add(Me.ceMPCCjen)
        Me.Controls.Add(Me.lblMPCCjen)
        Me.Controls.Add(Me.ceVPCCjen)
        Me.Controls.Add(Me.lblVPCCjen)
        Me.Controls.Add(Me.ceMarzaPosCjen)
        Me.Controls.Add(Me.lblMarzaCjen)
        Me.Controls.Add(Me.ceNCNetoCjen)
        Me.Controls.Add(Me.lblNCNetoCjen)
        Me.Controls.Add(Me.lbnSifraCjen)
        Me.Controls.Add(Me.lbnKataloskiCjen)
        Me.Controls.Add(Me.chkProdajnaCijenaFiksiranaCjen)
        Me.Controls.Add(Me.cePopustPosCjen)
        Me.Controls.Add(Me.lblPopustPosCjen)
        Me.Controls.Add(Me.ceNCCjen)
        Me.Controls.Add(Me.lblNCCjen)
        Me.Controls.Add(Me.chkReferentnaCijenaCjen)
        Me.Controls.Add(Me.chkDogovorenaCijenaCjen)
        Me.Controls.Add(Me.lblNazivArtiklaCjen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CjenDobavSetovanjeArtikla"
        Me.Opacity = 0.7R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavSetovanjeArtikla"
        Me.TopMost = True
        CType(Me.rgNacinCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPosCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNCNetoCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProdajnaCijenaFiksiranaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPosCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReferentnaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDogovorenaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblRowHandleCjenDobav2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReferentniID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnOriginalBrojCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTarifaCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgNacinCijenaCjen As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceMPCCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMPCCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVPCCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVPCCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMarzaPosCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMarzaCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNCNetoCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNCNetoCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnSifraCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKataloskiCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkProdajnaCijenaFiksiranaCjen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePopustPosCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopustPosCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNCCjen As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNCCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkReferentnaCijenaCjen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDogovorenaCijenaCjen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNazivArtiklaCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSnimiCjen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazCjen As DevExpress.XtraEditors.SimpleButton
End Class
