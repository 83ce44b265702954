<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZavisniTroskoviForm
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
    'It can be modified using the Windows Form Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbnDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.txtDobavljac = New DevExpress.XtraEditors.TextEdit()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpZavisniTrosak = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTrosak = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutZavisni = New DevExpress.XtraLayout.LayoutControl()
        Me.ceOsnovicaCarina = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoCarinaKUF = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPDVKUF = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPar2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoOsnovica = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.txtKontoPDV = New DevExpress.XtraEditors.TextEdit()
        Me.cePDV = New DevExpress.XtraEditors.CalcEdit()
        Me.txtKontoOsnovica = New DevExpress.XtraEditors.TextEdit()
        Me.ceOsnovica = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpPDVKnjiga = New DevExpress.XtraEditors.LookUpEdit()
        Me.deDatumFakture = New DevExpress.XtraEditors.DateEdit()
        Me.txtFaktura = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoPar2 = New DevExpress.XtraEditors.TextEdit()
        Me.rgSpediterPlaca = New DevExpress.XtraEditors.RadioGroup()
        Me.txtKontoPDVKUF = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoCarinaKUF = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoPar = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPDVKnjiga = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumFakture = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFaktura = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.laylbnKontoOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceKontoOsnovica = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblKontoPar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.laylbnKontoPar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceKontoPar = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.GCCarine = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.rgSpediterPlacaitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoPDVKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoCarinaKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.laylbnKontoPDVKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.laylbnKontoCarinaKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoPar2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.laylbnKontoPar2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.laylbnKontoPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceKontoPDV = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpacePDV = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblOsnovicaCarina = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpZavisniTrosak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutZavisni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutZavisni.SuspendLayout()
        CType(Me.ceOsnovicaCarina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumFakture.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumFakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaktura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSpediterPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPDVKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoCarinaKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPDVKnjiga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceKontoOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceKontoPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCarine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSpediterPlacaitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPDVKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoCarinaKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPDVKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoCarinaKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceKontoPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpacePDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOsnovicaCarina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Location = New System.Drawing.Point(241, 50)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(61, 13)
        Me.lbnDobavljac.TabIndex = 4
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(123, 47)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(112, 20)
        Me.txtDobavljac.TabIndex = 3
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.Appearance.Options.UseFont = True
        Me.lblDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobavljac.Location = New System.Drawing.Point(22, 50)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 2
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'LookUpZavisniTrosak
        '
        Me.LookUpZavisniTrosak.EnterMoveNextControl = True
        Me.LookUpZavisniTrosak.Location = New System.Drawing.Point(123, 21)
        Me.LookUpZavisniTrosak.Name = "LookUpZavisniTrosak"
        Me.LookUpZavisniTrosak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpZavisniTrosak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpZavisniTrosak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpZavisniTrosak.Properties.DropDownRows = 6
        Me.LookUpZavisniTrosak.Properties.NullText = ""
        Me.LookUpZavisniTrosak.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpZavisniTrosak.Properties.ShowFooter = False
        Me.LookUpZavisniTrosak.Properties.ShowHeader = False
        Me.LookUpZavisniTrosak.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpZavisniTrosak.Size = New System.Drawing.Size(204, 20)
        Me.LookUpZavisniTrosak.TabIndex = 1
        '
        'lblTrosak
        '
        Me.lblTrosak.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTrosak.Appearance.Options.UseFont = True
        Me.lblTrosak.Location = New System.Drawing.Point(22, 24)
        Me.lblTrosak.Name = "lblTrosak"
        Me.lblTrosak.Size = New System.Drawing.Size(42, 13)
        Me.lblTrosak.TabIndex = 0
        Me.lblTrosak.Text = "lblTrosak"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(479, 518)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkazi.TabIndex = 7
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(370, 518)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimi.TabIndex = 6
        Me.btnSnimi.Text = "btnSnimi"
        '
        'LayoutZavisni
        '
        Me.LayoutZavisni.Controls.Add(Me.ceOsnovicaCarina)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPar)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoCarinaKUF)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPDVKUF)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPar2)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPDV)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoOsnovica)
        Me.LayoutZavisni.Controls.Add(Me.ceIznos)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoPDV)
        Me.LayoutZavisni.Controls.Add(Me.cePDV)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoOsnovica)
        Me.LayoutZavisni.Controls.Add(Me.ceOsnovica)
        Me.LayoutZavisni.Controls.Add(Me.LookUpPDVKnjiga)
        Me.LayoutZavisni.Controls.Add(Me.deDatumFakture)
        Me.LayoutZavisni.Controls.Add(Me.txtFaktura)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoPar2)
        Me.LayoutZavisni.Controls.Add(Me.rgSpediterPlaca)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoPDVKUF)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoCarinaKUF)
        Me.LayoutZavisni.Controls.Add(Me.txtKontoPar)
        Me.LayoutZavisni.Location = New System.Drawing.Point(14, 69)
        Me.LayoutZavisni.Name = "LayoutZavisni"
        Me.LayoutZavisni.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2946, 139, 650, 400)
        Me.LayoutZavisni.OptionsFocus.MoveFocusRightToLeft = False
        Me.LayoutZavisni.Root = Me.LayoutControlGroup1
        Me.LayoutZavisni.Size = New System.Drawing.Size(570, 440)
        Me.LayoutZavisni.TabIndex = 5
        '
        'ceOsnovicaCarina
        '
        Me.ceOsnovicaCarina.EnterMoveNextControl = True
        Me.ceOsnovicaCarina.Location = New System.Drawing.Point(112, 305)
        Me.ceOsnovicaCarina.Name = "ceOsnovicaCarina"
        Me.ceOsnovicaCarina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaCarina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaCarina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaCarina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaCarina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaCarina.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaCarina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaCarina.Properties.MaskSettings.Set("mask", "n2")
        Me.ceOsnovicaCarina.Properties.Precision = 2
        Me.ceOsnovicaCarina.Size = New System.Drawing.Size(102, 20)
        Me.ceOsnovicaCarina.StyleController = Me.LayoutZavisni
        Me.ceOsnovicaCarina.TabIndex = 14
        '
        'lbnKontoPar
        '
        Me.lbnKontoPar.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoPar.Location = New System.Drawing.Point(220, 154)
        Me.lbnKontoPar.Name = "lbnKontoPar"
        Me.lbnKontoPar.Size = New System.Drawing.Size(309, 13)
        Me.lbnKontoPar.StyleController = Me.LayoutZavisni
        Me.lbnKontoPar.TabIndex = 8
        Me.lbnKontoPar.Text = "lbnKontoPar"
        '
        'lbnKontoCarinaKUF
        '
        Me.lbnKontoCarinaKUF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoCarinaKUF.Location = New System.Drawing.Point(218, 123)
        Me.lbnKontoCarinaKUF.Name = "lbnKontoCarinaKUF"
        Me.lbnKontoCarinaKUF.Size = New System.Drawing.Size(322, 13)
        Me.lbnKontoCarinaKUF.StyleController = Me.LayoutZavisni
        Me.lbnKontoCarinaKUF.TabIndex = 6
        Me.lbnKontoCarinaKUF.Text = "lbnKontoCarinaKUF"
        '
        'lbnKontoPDVKUF
        '
        Me.lbnKontoPDVKUF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoPDVKUF.Location = New System.Drawing.Point(218, 99)
        Me.lbnKontoPDVKUF.Name = "lbnKontoPDVKUF"
        Me.lbnKontoPDVKUF.Size = New System.Drawing.Size(322, 13)
        Me.lbnKontoPDVKUF.StyleController = Me.LayoutZavisni
        Me.lbnKontoPDVKUF.TabIndex = 4
        Me.lbnKontoPDVKUF.Text = "lbnKontoPDVKUF"
        '
        'lbnKontoPar2
        '
        Me.lbnKontoPar2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoPar2.Location = New System.Drawing.Point(218, 75)
        Me.lbnKontoPar2.Name = "lbnKontoPar2"
        Me.lbnKontoPar2.Size = New System.Drawing.Size(322, 13)
        Me.lbnKontoPar2.StyleController = Me.LayoutZavisni
        Me.lbnKontoPar2.TabIndex = 2
        Me.lbnKontoPar2.Text = "lbnKontoPar2"
        '
        'lbnKontoPDV
        '
        Me.lbnKontoPDV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoPDV.Location = New System.Drawing.Point(220, 411)
        Me.lbnKontoPDV.Name = "lbnKontoPDV"
        Me.lbnKontoPDV.Size = New System.Drawing.Size(309, 13)
        Me.lbnKontoPDV.StyleController = Me.LayoutZavisni
        Me.lbnKontoPDV.TabIndex = 19
        Me.lbnKontoPDV.Text = "lbnKontoPDV"
        '
        'lbnKontoOsnovica
        '
        Me.lbnKontoOsnovica.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKontoOsnovica.Location = New System.Drawing.Point(220, 343)
        Me.lbnKontoOsnovica.Name = "lbnKontoOsnovica"
        Me.lbnKontoOsnovica.Size = New System.Drawing.Size(309, 13)
        Me.lbnKontoOsnovica.StyleController = Me.LayoutZavisni
        Me.lbnKontoOsnovica.TabIndex = 16
        Me.lbnKontoOsnovica.Text = "lbnKontoOsnovica"
        '
        'ceIznos
        '
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(112, 257)
        Me.ceIznos.Name = "ceIznos"
        Me.ceIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.MaskSettings.Set("mask", "n2")
        Me.ceIznos.Properties.Precision = 2
        Me.ceIznos.Size = New System.Drawing.Size(102, 20)
        Me.ceIznos.StyleController = Me.LayoutZavisni
        Me.ceIznos.TabIndex = 12
        '
        'txtKontoPDV
        '
        Me.txtKontoPDV.EnterMoveNextControl = True
        Me.txtKontoPDV.Location = New System.Drawing.Point(112, 407)
        Me.txtKontoPDV.Name = "txtKontoPDV"
        Me.txtKontoPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPDV.Properties.MaxLength = 10
        Me.txtKontoPDV.Size = New System.Drawing.Size(102, 20)
        Me.txtKontoPDV.StyleController = Me.LayoutZavisni
        Me.txtKontoPDV.TabIndex = 18
        '
        'cePDV
        '
        Me.cePDV.EnterMoveNextControl = True
        Me.cePDV.Location = New System.Drawing.Point(112, 373)
        Me.cePDV.Name = "cePDV"
        Me.cePDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDV.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV.Properties.EditFormat.FormatString = "n2"
        Me.cePDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV.Properties.MaskSettings.Set("mask", "n2")
        Me.cePDV.Properties.Precision = 2
        Me.cePDV.Size = New System.Drawing.Size(102, 20)
        Me.cePDV.StyleController = Me.LayoutZavisni
        Me.cePDV.TabIndex = 17
        '
        'txtKontoOsnovica
        '
        Me.txtKontoOsnovica.EnterMoveNextControl = True
        Me.txtKontoOsnovica.Location = New System.Drawing.Point(112, 339)
        Me.txtKontoOsnovica.Name = "txtKontoOsnovica"
        Me.txtKontoOsnovica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoOsnovica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoOsnovica.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoOsnovica.Properties.MaxLength = 10
        Me.txtKontoOsnovica.Size = New System.Drawing.Size(102, 20)
        Me.txtKontoOsnovica.StyleController = Me.LayoutZavisni
        Me.txtKontoOsnovica.TabIndex = 15
        '
        'ceOsnovica
        '
        Me.ceOsnovica.EnterMoveNextControl = True
        Me.ceOsnovica.Location = New System.Drawing.Point(112, 281)
        Me.ceOsnovica.Name = "ceOsnovica"
        Me.ceOsnovica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovica.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovica.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovica.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.MaskSettings.Set("mask", "n2")
        Me.ceOsnovica.Properties.Precision = 2
        Me.ceOsnovica.Size = New System.Drawing.Size(102, 20)
        Me.ceOsnovica.StyleController = Me.LayoutZavisni
        Me.ceOsnovica.TabIndex = 13
        '
        'LookUpPDVKnjiga
        '
        Me.LookUpPDVKnjiga.EnterMoveNextControl = True
        Me.LookUpPDVKnjiga.Location = New System.Drawing.Point(112, 223)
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
        Me.LookUpPDVKnjiga.Size = New System.Drawing.Size(435, 20)
        Me.LookUpPDVKnjiga.StyleController = Me.LayoutZavisni
        Me.LookUpPDVKnjiga.TabIndex = 11
        '
        'deDatumFakture
        '
        Me.deDatumFakture.EditValue = Nothing
        Me.deDatumFakture.EnterMoveNextControl = True
        Me.deDatumFakture.Location = New System.Drawing.Point(112, 199)
        Me.deDatumFakture.Name = "deDatumFakture"
        Me.deDatumFakture.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumFakture.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumFakture.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumFakture.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumFakture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumFakture.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumFakture.Properties.Mask.EditMask = ""
        Me.deDatumFakture.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumFakture.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumFakture.Properties.NullDate = New Date(1939, 7, 7, 17, 15, 8, 0)
        Me.deDatumFakture.Size = New System.Drawing.Size(102, 20)
        Me.deDatumFakture.StyleController = Me.LayoutZavisni
        Me.deDatumFakture.TabIndex = 10
        '
        'txtFaktura
        '
        Me.txtFaktura.EnterMoveNextControl = True
        Me.txtFaktura.Location = New System.Drawing.Point(112, 175)
        Me.txtFaktura.Name = "txtFaktura"
        Me.txtFaktura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFaktura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFaktura.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFaktura.Properties.MaxLength = 30
        Me.txtFaktura.Size = New System.Drawing.Size(102, 20)
        Me.txtFaktura.StyleController = Me.LayoutZavisni
        Me.txtFaktura.TabIndex = 9
        '
        'txtKontoPar2
        '
        Me.txtKontoPar2.EnterMoveNextControl = True
        Me.txtKontoPar2.Location = New System.Drawing.Point(113, 72)
        Me.txtKontoPar2.Name = "txtKontoPar2"
        Me.txtKontoPar2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPar2.Properties.MaxLength = 10
        Me.txtKontoPar2.Size = New System.Drawing.Size(99, 20)
        Me.txtKontoPar2.StyleController = Me.LayoutZavisni
        Me.txtKontoPar2.TabIndex = 1
        Me.txtKontoPar2.Visible = False
        '
        'rgSpediterPlaca
        '
        Me.rgSpediterPlaca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSpediterPlaca.EditValue = CType(0S, Short)
        Me.rgSpediterPlaca.EnterMoveNextControl = True
        Me.rgSpediterPlaca.Location = New System.Drawing.Point(13, 34)
        Me.rgSpediterPlaca.Name = "rgSpediterPlaca"
        Me.rgSpediterPlaca.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSpediterPlaca.Properties.Appearance.Options.UseBackColor = True
        Me.rgSpediterPlaca.Properties.Columns = 2
        Me.rgSpediterPlaca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "direkt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "sped placa")})
        Me.rgSpediterPlaca.Size = New System.Drawing.Size(527, 34)
        Me.rgSpediterPlaca.StyleController = Me.LayoutZavisni
        Me.rgSpediterPlaca.TabIndex = 0
        '
        'txtKontoPDVKUF
        '
        Me.txtKontoPDVKUF.EnterMoveNextControl = True
        Me.txtKontoPDVKUF.Location = New System.Drawing.Point(113, 96)
        Me.txtKontoPDVKUF.Name = "txtKontoPDVKUF"
        Me.txtKontoPDVKUF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDVKUF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDVKUF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPDVKUF.Properties.MaxLength = 10
        Me.txtKontoPDVKUF.Size = New System.Drawing.Size(99, 20)
        Me.txtKontoPDVKUF.StyleController = Me.LayoutZavisni
        Me.txtKontoPDVKUF.TabIndex = 3
        '
        'txtKontoCarinaKUF
        '
        Me.txtKontoCarinaKUF.EnterMoveNextControl = True
        Me.txtKontoCarinaKUF.Location = New System.Drawing.Point(113, 120)
        Me.txtKontoCarinaKUF.Name = "txtKontoCarinaKUF"
        Me.txtKontoCarinaKUF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoCarinaKUF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoCarinaKUF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoCarinaKUF.Properties.MaxLength = 10
        Me.txtKontoCarinaKUF.Size = New System.Drawing.Size(99, 20)
        Me.txtKontoCarinaKUF.StyleController = Me.LayoutZavisni
        Me.txtKontoCarinaKUF.TabIndex = 5
        '
        'txtKontoPar
        '
        Me.txtKontoPar.EnterMoveNextControl = True
        Me.txtKontoPar.Location = New System.Drawing.Point(112, 151)
        Me.txtKontoPar.Name = "txtKontoPar"
        Me.txtKontoPar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar.Properties.MaxLength = 10
        Me.txtKontoPar.Size = New System.Drawing.Size(102, 20)
        Me.txtKontoPar.StyleController = Me.LayoutZavisni
        Me.txtKontoPar.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblIznos, Me.lblKontoPDV, Me.lblPDV, Me.lblKontoOsnovica, Me.lblOsnovica, Me.lblPDVKnjiga, Me.lblDatumFakture, Me.lblFaktura, Me.EmptySpaceItem6, Me.EmptySpaceItem5, Me.laylbnKontoOsnovica, Me.EmptySpaceKontoOsnovica, Me.EmptySpaceItem9, Me.lblKontoPar, Me.laylbnKontoPar, Me.EmptySpaceKontoPar, Me.EmptySpaceItem2, Me.GCCarine, Me.EmptySpaceItem4, Me.EmptySpaceItem1, Me.laylbnKontoPDV, Me.EmptySpaceItem8, Me.EmptySpaceItem11, Me.EmptySpaceKontoPDV, Me.EmptySpacePDV, Me.lblOsnovicaCarina})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(553, 443)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblIznos
        '
        Me.lblIznos.Control = Me.ceIznos
        Me.lblIznos.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblIznos.CustomizationFormText = "lblIznos"
        Me.lblIznos.Location = New System.Drawing.Point(0, 251)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblIznos.Size = New System.Drawing.Size(212, 24)
        Me.lblIznos.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblIznos.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblKontoPDV
        '
        Me.lblKontoPDV.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPDV.AppearanceItemCaption.Options.UseFont = True
        Me.lblKontoPDV.Control = Me.txtKontoPDV
        Me.lblKontoPDV.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoPDV.CustomizationFormText = "lblKontoPDV"
        Me.lblKontoPDV.Location = New System.Drawing.Point(0, 401)
        Me.lblKontoPDV.MaxSize = New System.Drawing.Size(0, 24)
        Me.lblKontoPDV.MinSize = New System.Drawing.Size(150, 24)
        Me.lblKontoPDV.Name = "lblKontoPDV"
        Me.lblKontoPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKontoPDV.Size = New System.Drawing.Size(212, 24)
        Me.lblKontoPDV.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblKontoPDV.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblPDV
        '
        Me.lblPDV.Control = Me.cePDV
        Me.lblPDV.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblPDV.CustomizationFormText = "lblPDV"
        Me.lblPDV.Location = New System.Drawing.Point(0, 367)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPDV.Size = New System.Drawing.Size(212, 24)
        Me.lblPDV.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblPDV.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblKontoOsnovica
        '
        Me.lblKontoOsnovica.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoOsnovica.AppearanceItemCaption.Options.UseFont = True
        Me.lblKontoOsnovica.Control = Me.txtKontoOsnovica
        Me.lblKontoOsnovica.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoOsnovica.CustomizationFormText = "lbKontoOsnovica"
        Me.lblKontoOsnovica.Location = New System.Drawing.Point(0, 333)
        Me.lblKontoOsnovica.Name = "lblKontoOsnovica"
        Me.lblKontoOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKontoOsnovica.Size = New System.Drawing.Size(212, 24)
        Me.lblKontoOsnovica.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblOsnovica
        '
        Me.lblOsnovica.Control = Me.ceOsnovica
        Me.lblOsnovica.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblOsnovica.CustomizationFormText = "lblOsnovica"
        Me.lblOsnovica.Location = New System.Drawing.Point(0, 275)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblOsnovica.Size = New System.Drawing.Size(212, 24)
        Me.lblOsnovica.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblOsnovica.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblPDVKnjiga
        '
        Me.lblPDVKnjiga.Control = Me.LookUpPDVKnjiga
        Me.lblPDVKnjiga.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblPDVKnjiga.CustomizationFormText = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(0, 217)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(545, 24)
        Me.lblPDVKnjiga.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblPDVKnjiga.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblDatumFakture
        '
        Me.lblDatumFakture.Control = Me.deDatumFakture
        Me.lblDatumFakture.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblDatumFakture.CustomizationFormText = "lblDatumFakture"
        Me.lblDatumFakture.Location = New System.Drawing.Point(0, 193)
        Me.lblDatumFakture.Name = "lblDatumFakture"
        Me.lblDatumFakture.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblDatumFakture.Size = New System.Drawing.Size(212, 24)
        Me.lblDatumFakture.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblDatumFakture.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblFaktura
        '
        Me.lblFaktura.Control = Me.txtFaktura
        Me.lblFaktura.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblFaktura.CustomizationFormText = "lblFaktura"
        Me.lblFaktura.Location = New System.Drawing.Point(0, 169)
        Me.lblFaktura.Name = "lblFaktura"
        Me.lblFaktura.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblFaktura.Size = New System.Drawing.Size(212, 24)
        Me.lblFaktura.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblFaktura.TextSize = New System.Drawing.Size(88, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 323)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(545, 10)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(212, 251)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(333, 72)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'laylbnKontoOsnovica
        '
        Me.laylbnKontoOsnovica.Control = Me.lbnKontoOsnovica
        Me.laylbnKontoOsnovica.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoOsnovica.CustomizationFormText = "laylbnKontoOsnovica"
        Me.laylbnKontoOsnovica.Location = New System.Drawing.Point(212, 333)
        Me.laylbnKontoOsnovica.Name = "laylbnKontoOsnovica"
        Me.laylbnKontoOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoOsnovica.Size = New System.Drawing.Size(315, 24)
        Me.laylbnKontoOsnovica.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.laylbnKontoOsnovica.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoOsnovica.TextVisible = False
        '
        'EmptySpaceKontoOsnovica
        '
        Me.EmptySpaceKontoOsnovica.AllowHotTrack = False
        Me.EmptySpaceKontoOsnovica.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceKontoOsnovica.Location = New System.Drawing.Point(527, 333)
        Me.EmptySpaceKontoOsnovica.Name = "EmptySpaceKontoOsnovica"
        Me.EmptySpaceKontoOsnovica.Size = New System.Drawing.Size(18, 24)
        Me.EmptySpaceKontoOsnovica.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 357)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(545, 10)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblKontoPar
        '
        Me.lblKontoPar.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPar.AppearanceItemCaption.Options.UseFont = True
        Me.lblKontoPar.Control = Me.txtKontoPar
        Me.lblKontoPar.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoPar.CustomizationFormText = "lblKontoPar"
        Me.lblKontoPar.Location = New System.Drawing.Point(0, 145)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKontoPar.Size = New System.Drawing.Size(212, 24)
        Me.lblKontoPar.TextSize = New System.Drawing.Size(88, 13)
        '
        'laylbnKontoPar
        '
        Me.laylbnKontoPar.Control = Me.lbnKontoPar
        Me.laylbnKontoPar.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoPar.CustomizationFormText = "laylbnKontoPar"
        Me.laylbnKontoPar.Location = New System.Drawing.Point(212, 145)
        Me.laylbnKontoPar.Name = "laylbnKontoPar"
        Me.laylbnKontoPar.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPar.Size = New System.Drawing.Size(315, 24)
        Me.laylbnKontoPar.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoPar.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPar.TextVisible = False
        '
        'EmptySpaceKontoPar
        '
        Me.EmptySpaceKontoPar.AllowHotTrack = False
        Me.EmptySpaceKontoPar.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceKontoPar.Location = New System.Drawing.Point(527, 145)
        Me.EmptySpaceKontoPar.Name = "EmptySpaceKontoPar"
        Me.EmptySpaceKontoPar.Size = New System.Drawing.Size(18, 24)
        Me.EmptySpaceKontoPar.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 241)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(545, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'GCCarine
        '
        Me.GCCarine.CustomizationFormText = "GroupControl1"
        Me.GCCarine.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.rgSpediterPlacaitem, Me.lblKontoPDVKUF, Me.lblKontoCarinaKUF, Me.laylbnKontoPDVKUF, Me.laylbnKontoCarinaKUF, Me.lblKontoPar2, Me.laylbnKontoPar2})
        Me.GCCarine.Location = New System.Drawing.Point(0, 0)
        Me.GCCarine.Name = "GCCarine"
        Me.GCCarine.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.GCCarine.Size = New System.Drawing.Size(545, 145)
        Me.GCCarine.Text = "GroupControl1"
        '
        'rgSpediterPlacaitem
        '
        Me.rgSpediterPlacaitem.Control = Me.rgSpediterPlaca
        Me.rgSpediterPlacaitem.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.rgSpediterPlacaitem.CustomizationFormText = "lblKontoPar2"
        Me.rgSpediterPlacaitem.Location = New System.Drawing.Point(0, 0)
        Me.rgSpediterPlacaitem.Name = "rgSpediterPlacaitem"
        Me.rgSpediterPlacaitem.Size = New System.Drawing.Size(531, 38)
        Me.rgSpediterPlacaitem.Text = "lblKontoPar2"
        Me.rgSpediterPlacaitem.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.rgSpediterPlacaitem.TextSize = New System.Drawing.Size(0, 0)
        Me.rgSpediterPlacaitem.TextVisible = False
        '
        'lblKontoPDVKUF
        '
        Me.lblKontoPDVKUF.Control = Me.txtKontoPDVKUF
        Me.lblKontoPDVKUF.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoPDVKUF.CustomizationFormText = "lblKontoPDVKUF"
        Me.lblKontoPDVKUF.Location = New System.Drawing.Point(0, 62)
        Me.lblKontoPDVKUF.Name = "lblKontoPDVKUF"
        Me.lblKontoPDVKUF.Size = New System.Drawing.Size(203, 24)
        Me.lblKontoPDVKUF.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblKontoCarinaKUF
        '
        Me.lblKontoCarinaKUF.Control = Me.txtKontoCarinaKUF
        Me.lblKontoCarinaKUF.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoCarinaKUF.CustomizationFormText = "lbKontoCarinaKUF"
        Me.lblKontoCarinaKUF.Location = New System.Drawing.Point(0, 86)
        Me.lblKontoCarinaKUF.Name = "lblKontoCarinaKUF"
        Me.lblKontoCarinaKUF.Size = New System.Drawing.Size(203, 24)
        Me.lblKontoCarinaKUF.TextSize = New System.Drawing.Size(88, 13)
        '
        'laylbnKontoPDVKUF
        '
        Me.laylbnKontoPDVKUF.Control = Me.lbnKontoPDVKUF
        Me.laylbnKontoPDVKUF.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoPDVKUF.CustomizationFormText = "laylbnKontoPDVKUF"
        Me.laylbnKontoPDVKUF.Location = New System.Drawing.Point(203, 62)
        Me.laylbnKontoPDVKUF.Name = "laylbnKontoPDVKUF"
        Me.laylbnKontoPDVKUF.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPDVKUF.Size = New System.Drawing.Size(328, 24)
        Me.laylbnKontoPDVKUF.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoPDVKUF.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPDVKUF.TextVisible = False
        '
        'laylbnKontoCarinaKUF
        '
        Me.laylbnKontoCarinaKUF.Control = Me.lbnKontoCarinaKUF
        Me.laylbnKontoCarinaKUF.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoCarinaKUF.CustomizationFormText = "laylbnKontoCarinaKUF"
        Me.laylbnKontoCarinaKUF.Location = New System.Drawing.Point(203, 86)
        Me.laylbnKontoCarinaKUF.Name = "laylbnKontoCarinaKUF"
        Me.laylbnKontoCarinaKUF.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoCarinaKUF.Size = New System.Drawing.Size(328, 24)
        Me.laylbnKontoCarinaKUF.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoCarinaKUF.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoCarinaKUF.TextVisible = False
        '
        'lblKontoPar2
        '
        Me.lblKontoPar2.Control = Me.txtKontoPar2
        Me.lblKontoPar2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblKontoPar2.CustomizationFormText = "lblKontoPar2"
        Me.lblKontoPar2.Location = New System.Drawing.Point(0, 38)
        Me.lblKontoPar2.Name = "lblKontoPar2"
        Me.lblKontoPar2.Size = New System.Drawing.Size(203, 24)
        Me.lblKontoPar2.TextSize = New System.Drawing.Size(88, 13)
        '
        'laylbnKontoPar2
        '
        Me.laylbnKontoPar2.Control = Me.lbnKontoPar2
        Me.laylbnKontoPar2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoPar2.CustomizationFormText = "laylbnKontoPar2"
        Me.laylbnKontoPar2.Location = New System.Drawing.Point(203, 38)
        Me.laylbnKontoPar2.Name = "laylbnKontoPar2"
        Me.laylbnKontoPar2.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPar2.Size = New System.Drawing.Size(328, 24)
        Me.laylbnKontoPar2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoPar2.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPar2.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(212, 169)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(333, 24)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(212, 193)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(333, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'laylbnKontoPDV
        '
        Me.laylbnKontoPDV.Control = Me.lbnKontoPDV
        Me.laylbnKontoPDV.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.laylbnKontoPDV.CustomizationFormText = "laylbnKontoPDV"
        Me.laylbnKontoPDV.Location = New System.Drawing.Point(212, 401)
        Me.laylbnKontoPDV.Name = "laylbnKontoPDV"
        Me.laylbnKontoPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPDV.Size = New System.Drawing.Size(315, 24)
        Me.laylbnKontoPDV.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.laylbnKontoPDV.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPDV.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 391)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(545, 10)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 425)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(545, 10)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceKontoPDV
        '
        Me.EmptySpaceKontoPDV.AllowHotTrack = False
        Me.EmptySpaceKontoPDV.CustomizationFormText = "EmptySpaceItem10"
        Me.EmptySpaceKontoPDV.Location = New System.Drawing.Point(527, 401)
        Me.EmptySpaceKontoPDV.Name = "EmptySpaceKontoPDV"
        Me.EmptySpaceKontoPDV.Size = New System.Drawing.Size(18, 24)
        Me.EmptySpaceKontoPDV.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpacePDV
        '
        Me.EmptySpacePDV.AllowHotTrack = False
        Me.EmptySpacePDV.CustomizationFormText = "EmptySpacePDV"
        Me.EmptySpacePDV.Location = New System.Drawing.Point(212, 367)
        Me.EmptySpacePDV.Name = "EmptySpacePDV"
        Me.EmptySpacePDV.Size = New System.Drawing.Size(333, 24)
        Me.EmptySpacePDV.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblOsnovicaCarina
        '
        Me.lblOsnovicaCarina.Control = Me.ceOsnovicaCarina
        Me.lblOsnovicaCarina.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lblOsnovicaCarina.CustomizationFormText = "lblOsnovicaCarina"
        Me.lblOsnovicaCarina.Location = New System.Drawing.Point(0, 299)
        Me.lblOsnovicaCarina.Name = "lblOsnovicaCarina"
        Me.lblOsnovicaCarina.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblOsnovicaCarina.Size = New System.Drawing.Size(212, 24)
        Me.lblOsnovicaCarina.TextSize = New System.Drawing.Size(88, 13)
        '
        'ZavisniTroskoviForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(594, 562)
        Me.Controls.Add(Me.LayoutZavisni)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.LookUpZavisniTrosak)
        Me.Controls.Add(Me.lblTrosak)
        Me.Controls.Add(Me.lbnDobavljac)
        Me.Controls.Add(Me.txtDobavljac)
        Me.Controls.Add(Me.lblDobavljac)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(596, 514)
        Me.Name = "ZavisniTroskoviForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZavisniTroskoviForm"
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpZavisniTrosak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutZavisni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutZavisni.ResumeLayout(False)
        CType(Me.ceOsnovicaCarina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpPDVKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumFakture.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumFakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaktura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSpediterPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPDVKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoCarinaKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPDVKnjiga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDatumFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceKontoOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceKontoPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCarine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSpediterPlacaitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPDVKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoCarinaKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPDVKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoCarinaKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceKontoPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpacePDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOsnovicaCarina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbnDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDobavljac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpZavisniTrosak As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTrosak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutZavisni As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lbnKontoCarinaKUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPDVKUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPar2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoOsnovica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtKontoPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtKontoOsnovica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceOsnovica As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpPDVKnjiga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents deDatumFakture As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtFaktura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoPar2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgSpediterPlaca As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtKontoPDVKUF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoCarinaKUF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtKontoPar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKontoPar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents laylbnKontoPar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ceOsnovicaCarina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GCCarine As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblKontoPar2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblOsnovicaCarina As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblIznos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPDVKnjiga As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDatumFakture As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblFaktura As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents laylbnKontoOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceKontoOsnovica As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblKontoPar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceKontoPar As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents rgSpediterPlacaitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoPDVKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoCarinaKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents laylbnKontoPDVKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents laylbnKontoCarinaKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents laylbnKontoPar2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents laylbnKontoPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceKontoPDV As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpacePDV As DevExpress.XtraLayout.EmptySpaceItem
End Class
