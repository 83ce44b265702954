<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinqForm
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.txt = New System.Windows.Forms.TextBox()
        Me.txtKontoPar2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutZavisni = New DevExpress.XtraLayout.LayoutControl()
        Me.lbnKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoOsnovica = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovicaCarina = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.txtKontoPDV = New DevExpress.XtraEditors.TextEdit()
        Me.cePDV = New DevExpress.XtraEditors.CalcEdit()
        Me.txtKontoOsnovica = New DevExpress.XtraEditors.TextEdit()
        Me.ceOsnovica = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpPDVKnjiga = New DevExpress.XtraEditors.LookUpEdit()
        Me.deDatumFakture = New DevExpress.XtraEditors.DateEdit()
        Me.txtFaktura = New DevExpress.XtraEditors.TextEdit()
        Me.rgSpediterPlaca = New DevExpress.XtraEditors.RadioGroup()
        Me.txtKontoPDVKUF = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoCarinaKUF = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblCarinaOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbKontoOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPDVKnjiga = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumFakture = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFaktura = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GCCarine = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblKontoPar2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.rgSpediterPlacaitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoPDVKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbKontoCarinaKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.laylbnKontoOsnovica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.laylbnKontoPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lbnKontoPar2 = New DevExpress.XtraEditors.LabelControl()
        Me.laylbnKontoPar2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKontoPDVKUF = New DevExpress.XtraEditors.LabelControl()
        Me.laylbnKontoPDVKUF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKontoCarinaKUF = New DevExpress.XtraEditors.LabelControl()
        Me.laylbnKontoCarinaKUF = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.rgSpediterPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPDVKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoCarinaKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCarinaOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbKontoOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPDVKnjiga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCarine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSpediterPlacaitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoPDVKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbKontoCarinaKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoOsnovica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoPDVKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylbnKontoCarinaKUF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "RUN"
        '
        'DG
        '
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 41)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(870, 137)
        Me.DG.TabIndex = 1
        '
        'txt
        '
        Me.txt.Location = New System.Drawing.Point(12, 199)
        Me.txt.Multiline = True
        Me.txt.Name = "txt"
        Me.txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt.Size = New System.Drawing.Size(870, 21)
        Me.txt.TabIndex = 2
        '
        'txtKontoPar2
        '
        Me.txtKontoPar2.EnterMoveNextControl = True
        Me.txtKontoPar2.Location = New System.Drawing.Point(109, 76)
        Me.txtKontoPar2.Name = "txtKontoPar2"
        Me.txtKontoPar2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPar2.Properties.MaxLength = 10
        Me.txtKontoPar2.Size = New System.Drawing.Size(150, 20)
        Me.txtKontoPar2.StyleController = Me.LayoutZavisni
        Me.txtKontoPar2.TabIndex = 2
        Me.txtKontoPar2.Visible = False
        '
        'LayoutZavisni
        '
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoCarinaKUF)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPDVKUF)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPar2)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoPDV)
        Me.LayoutZavisni.Controls.Add(Me.lbnKontoOsnovica)
        Me.LayoutZavisni.Controls.Add(Me.ceOsnovicaCarina)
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
        Me.LayoutZavisni.Location = New System.Drawing.Point(84, 184)
        Me.LayoutZavisni.Name = "LayoutZavisni"
        Me.LayoutZavisni.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(929, 345, 650, 400)
        Me.LayoutZavisni.Root = Me.LayoutControlGroup1
        Me.LayoutZavisni.Size = New System.Drawing.Size(522, 429)
        Me.LayoutZavisni.TabIndex = 4
        '
        'lbnKontoPDV
        '
        Me.lbnKontoPDV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoPDV.Location = New System.Drawing.Point(226, 381)
        Me.lbnKontoPDV.Name = "lbnKontoPDV"
        Me.lbnKontoPDV.Size = New System.Drawing.Size(59, 13)
        Me.lbnKontoPDV.StyleController = Me.LayoutZavisni
        Me.lbnKontoPDV.TabIndex = 49
        Me.lbnKontoPDV.Text = "lbnKontoPDV"
        '
        'lbnKontoOsnovica
        '
        Me.lbnKontoOsnovica.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoOsnovica.Location = New System.Drawing.Point(226, 323)
        Me.lbnKontoOsnovica.Name = "lbnKontoOsnovica"
        Me.lbnKontoOsnovica.Size = New System.Drawing.Size(84, 13)
        Me.lbnKontoOsnovica.StyleController = Me.LayoutZavisni
        Me.lbnKontoOsnovica.TabIndex = 48
        Me.lbnKontoOsnovica.Text = "lbnKontoOsnovica"
        '
        'ceOsnovicaCarina
        '
        Me.ceOsnovicaCarina.EnterMoveNextControl = True
        Me.ceOsnovicaCarina.Location = New System.Drawing.Point(108, 285)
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
        Me.ceOsnovicaCarina.Size = New System.Drawing.Size(112, 20)
        Me.ceOsnovicaCarina.StyleController = Me.LayoutZavisni
        Me.ceOsnovicaCarina.TabIndex = 39
        Me.ceOsnovicaCarina.Visible = False
        '
        'ceIznos
        '
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(108, 237)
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
        Me.ceIznos.Size = New System.Drawing.Size(112, 20)
        Me.ceIznos.StyleController = Me.LayoutZavisni
        Me.ceIznos.TabIndex = 35
        '
        'txtKontoPDV
        '
        Me.txtKontoPDV.EnterMoveNextControl = True
        Me.txtKontoPDV.Location = New System.Drawing.Point(108, 377)
        Me.txtKontoPDV.Name = "txtKontoPDV"
        Me.txtKontoPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPDV.Properties.MaxLength = 10
        Me.txtKontoPDV.Size = New System.Drawing.Size(112, 20)
        Me.txtKontoPDV.StyleController = Me.LayoutZavisni
        Me.txtKontoPDV.TabIndex = 46
        '
        'cePDV
        '
        Me.cePDV.EnterMoveNextControl = True
        Me.cePDV.Location = New System.Drawing.Point(108, 353)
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
        Me.cePDV.Size = New System.Drawing.Size(177, 20)
        Me.cePDV.StyleController = Me.LayoutZavisni
        Me.cePDV.TabIndex = 44
        '
        'txtKontoOsnovica
        '
        Me.txtKontoOsnovica.EnterMoveNextControl = True
        Me.txtKontoOsnovica.Location = New System.Drawing.Point(108, 319)
        Me.txtKontoOsnovica.Name = "txtKontoOsnovica"
        Me.txtKontoOsnovica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoOsnovica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoOsnovica.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoOsnovica.Properties.MaxLength = 10
        Me.txtKontoOsnovica.Size = New System.Drawing.Size(112, 20)
        Me.txtKontoOsnovica.StyleController = Me.LayoutZavisni
        Me.txtKontoOsnovica.TabIndex = 41
        '
        'ceOsnovica
        '
        Me.ceOsnovica.EnterMoveNextControl = True
        Me.ceOsnovica.Location = New System.Drawing.Point(108, 261)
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
        Me.ceOsnovica.Size = New System.Drawing.Size(112, 20)
        Me.ceOsnovica.StyleController = Me.LayoutZavisni
        Me.ceOsnovica.TabIndex = 37
        '
        'LookUpPDVKnjiga
        '
        Me.LookUpPDVKnjiga.EnterMoveNextControl = True
        Me.LookUpPDVKnjiga.Location = New System.Drawing.Point(108, 203)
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
        Me.LookUpPDVKnjiga.Size = New System.Drawing.Size(190, 20)
        Me.LookUpPDVKnjiga.StyleController = Me.LayoutZavisni
        Me.LookUpPDVKnjiga.TabIndex = 33
        '
        'deDatumFakture
        '
        Me.deDatumFakture.EditValue = Nothing
        Me.deDatumFakture.EnterMoveNextControl = True
        Me.deDatumFakture.Location = New System.Drawing.Point(108, 179)
        Me.deDatumFakture.Name = "deDatumFakture"
        Me.deDatumFakture.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumFakture.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumFakture.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumFakture.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumFakture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumFakture.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumFakture.Properties.MaskSettings.Set("mask", "")
        Me.deDatumFakture.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumFakture.Properties.NullDate = New Date(1939, 7, 7, 17, 15, 8, 0)
        Me.deDatumFakture.Size = New System.Drawing.Size(112, 20)
        Me.deDatumFakture.StyleController = Me.LayoutZavisni
        Me.deDatumFakture.TabIndex = 31
        '
        'txtFaktura
        '
        Me.txtFaktura.EnterMoveNextControl = True
        Me.txtFaktura.Location = New System.Drawing.Point(108, 155)
        Me.txtFaktura.Name = "txtFaktura"
        Me.txtFaktura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFaktura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFaktura.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFaktura.Properties.MaxLength = 30
        Me.txtFaktura.Size = New System.Drawing.Size(112, 20)
        Me.txtFaktura.StyleController = Me.LayoutZavisni
        Me.txtFaktura.TabIndex = 29
        '
        'rgSpediterPlaca
        '
        Me.rgSpediterPlaca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSpediterPlaca.EditValue = CType(0S, Short)
        Me.rgSpediterPlaca.EnterMoveNextControl = True
        Me.rgSpediterPlaca.Location = New System.Drawing.Point(19, 39)
        Me.rgSpediterPlaca.Name = "rgSpediterPlaca"
        Me.rgSpediterPlaca.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSpediterPlaca.Properties.Appearance.Options.UseBackColor = True
        Me.rgSpediterPlaca.Properties.Columns = 2
        Me.rgSpediterPlaca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "direkt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "sped placa")})
        Me.rgSpediterPlaca.Size = New System.Drawing.Size(484, 33)
        Me.rgSpediterPlaca.StyleController = Me.LayoutZavisni
        Me.rgSpediterPlaca.TabIndex = 0
        '
        'txtKontoPDVKUF
        '
        Me.txtKontoPDVKUF.EnterMoveNextControl = True
        Me.txtKontoPDVKUF.Location = New System.Drawing.Point(109, 100)
        Me.txtKontoPDVKUF.Name = "txtKontoPDVKUF"
        Me.txtKontoPDVKUF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDVKUF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDVKUF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPDVKUF.Properties.MaxLength = 10
        Me.txtKontoPDVKUF.Size = New System.Drawing.Size(150, 20)
        Me.txtKontoPDVKUF.StyleController = Me.LayoutZavisni
        Me.txtKontoPDVKUF.TabIndex = 5
        '
        'txtKontoCarinaKUF
        '
        Me.txtKontoCarinaKUF.EnterMoveNextControl = True
        Me.txtKontoCarinaKUF.Location = New System.Drawing.Point(109, 124)
        Me.txtKontoCarinaKUF.Name = "txtKontoCarinaKUF"
        Me.txtKontoCarinaKUF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoCarinaKUF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoCarinaKUF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoCarinaKUF.Properties.MaxLength = 10
        Me.txtKontoCarinaKUF.Size = New System.Drawing.Size(150, 20)
        Me.txtKontoCarinaKUF.StyleController = Me.LayoutZavisni
        Me.txtKontoCarinaKUF.TabIndex = 8
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblCarinaOsnovica, Me.lblIznos, Me.lblKontoPDV, Me.lblPDV, Me.lbKontoOsnovica, Me.lblOsnovica, Me.lblPDVKnjiga, Me.lblDatumFakture, Me.lblFaktura, Me.GCCarine, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.EmptySpaceItem3, Me.EmptySpaceItem6, Me.EmptySpaceItem5, Me.laylbnKontoOsnovica, Me.laylbnKontoPDV, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem9, Me.EmptySpaceItem10})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(522, 429)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblCarinaOsnovica
        '
        Me.lblCarinaOsnovica.Control = Me.ceOsnovicaCarina
        Me.lblCarinaOsnovica.Location = New System.Drawing.Point(0, 273)
        Me.lblCarinaOsnovica.Name = "lblCarinaOsnovica"
        Me.lblCarinaOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblCarinaOsnovica.Size = New System.Drawing.Size(212, 24)
        Me.lblCarinaOsnovica.Text = "lblCarinaOsnovica"
        Me.lblCarinaOsnovica.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblCarinaOsnovica.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblIznos
        '
        Me.lblIznos.Control = Me.ceIznos
        Me.lblIznos.Location = New System.Drawing.Point(0, 225)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblIznos.Size = New System.Drawing.Size(212, 24)
        Me.lblIznos.Text = "lblIznos"
        Me.lblIznos.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblIznos.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblKontoPDV
        '
        Me.lblKontoPDV.Control = Me.txtKontoPDV
        Me.lblKontoPDV.Location = New System.Drawing.Point(0, 365)
        Me.lblKontoPDV.MaxSize = New System.Drawing.Size(0, 24)
        Me.lblKontoPDV.MinSize = New System.Drawing.Size(150, 24)
        Me.lblKontoPDV.Name = "lblKontoPDV"
        Me.lblKontoPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKontoPDV.Size = New System.Drawing.Size(212, 24)
        Me.lblKontoPDV.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblKontoPDV.Text = "lblKontoPDV"
        Me.lblKontoPDV.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblPDV
        '
        Me.lblPDV.Control = Me.cePDV
        Me.lblPDV.Location = New System.Drawing.Point(0, 341)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPDV.Size = New System.Drawing.Size(277, 24)
        Me.lblPDV.Text = "lblPDV"
        Me.lblPDV.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblPDV.TextSize = New System.Drawing.Size(86, 13)
        '
        'lbKontoOsnovica
        '
        Me.lbKontoOsnovica.Control = Me.txtKontoOsnovica
        Me.lbKontoOsnovica.Location = New System.Drawing.Point(0, 307)
        Me.lbKontoOsnovica.Name = "lbKontoOsnovica"
        Me.lbKontoOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lbKontoOsnovica.Size = New System.Drawing.Size(212, 24)
        Me.lbKontoOsnovica.Text = "lbKontoOsnovica"
        Me.lbKontoOsnovica.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblOsnovica
        '
        Me.lblOsnovica.Control = Me.ceOsnovica
        Me.lblOsnovica.Location = New System.Drawing.Point(0, 249)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblOsnovica.Size = New System.Drawing.Size(212, 24)
        Me.lblOsnovica.Text = "lblOsnovica"
        Me.lblOsnovica.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblOsnovica.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblPDVKnjiga
        '
        Me.lblPDVKnjiga.Control = Me.LookUpPDVKnjiga
        Me.lblPDVKnjiga.Location = New System.Drawing.Point(0, 191)
        Me.lblPDVKnjiga.Name = "lblPDVKnjiga"
        Me.lblPDVKnjiga.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPDVKnjiga.Size = New System.Drawing.Size(290, 24)
        Me.lblPDVKnjiga.Text = "lblPDVKnjiga"
        Me.lblPDVKnjiga.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblPDVKnjiga.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblDatumFakture
        '
        Me.lblDatumFakture.Control = Me.deDatumFakture
        Me.lblDatumFakture.Location = New System.Drawing.Point(0, 167)
        Me.lblDatumFakture.Name = "lblDatumFakture"
        Me.lblDatumFakture.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblDatumFakture.Size = New System.Drawing.Size(212, 24)
        Me.lblDatumFakture.Text = "lblDatumFakture"
        Me.lblDatumFakture.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblDatumFakture.TextSize = New System.Drawing.Size(86, 13)
        '
        'lblFaktura
        '
        Me.lblFaktura.Control = Me.txtFaktura
        Me.lblFaktura.Location = New System.Drawing.Point(0, 143)
        Me.lblFaktura.Name = "lblFaktura"
        Me.lblFaktura.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblFaktura.Size = New System.Drawing.Size(212, 24)
        Me.lblFaktura.Text = "lblFaktura"
        Me.lblFaktura.TextLocation = DevExpress.Utils.Locations.Left
        Me.lblFaktura.TextSize = New System.Drawing.Size(86, 13)
        '
        'GCCarine
        '
        Me.GCCarine.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblKontoPar2, Me.rgSpediterPlacaitem, Me.lblKontoPDVKUF, Me.lbKontoCarinaKUF, Me.laylbnKontoPar2, Me.laylbnKontoPDVKUF, Me.laylbnKontoCarinaKUF})
        Me.GCCarine.Location = New System.Drawing.Point(0, 0)
        Me.GCCarine.Name = "GCCarine"
        Me.GCCarine.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.GCCarine.Size = New System.Drawing.Size(502, 143)
        Me.GCCarine.Text = "GroupControl1"
        '
        'lblKontoPar2
        '
        Me.lblKontoPar2.Control = Me.txtKontoPar2
        Me.lblKontoPar2.Location = New System.Drawing.Point(0, 37)
        Me.lblKontoPar2.Name = "lblKontoPar2"
        Me.lblKontoPar2.Size = New System.Drawing.Size(244, 24)
        Me.lblKontoPar2.Text = "lblKontoPar2"
        Me.lblKontoPar2.TextSize = New System.Drawing.Size(86, 13)
        '
        'rgSpediterPlacaitem
        '
        Me.rgSpediterPlacaitem.Control = Me.rgSpediterPlaca
        Me.rgSpediterPlacaitem.Location = New System.Drawing.Point(0, 0)
        Me.rgSpediterPlacaitem.Name = "rgSpediterPlacaitem"
        Me.rgSpediterPlacaitem.Size = New System.Drawing.Size(488, 37)
        Me.rgSpediterPlacaitem.Text = "lblKontoPar2"
        Me.rgSpediterPlacaitem.TextLocation = DevExpress.Utils.Locations.Top
        Me.rgSpediterPlacaitem.TextSize = New System.Drawing.Size(0, 0)
        Me.rgSpediterPlacaitem.TextVisible = False
        '
        'lblKontoPDVKUF
        '
        Me.lblKontoPDVKUF.Control = Me.txtKontoPDVKUF
        Me.lblKontoPDVKUF.Location = New System.Drawing.Point(0, 61)
        Me.lblKontoPDVKUF.Name = "lblKontoPDVKUF"
        Me.lblKontoPDVKUF.Size = New System.Drawing.Size(244, 24)
        Me.lblKontoPDVKUF.Text = "lblKontoPDVKUF"
        Me.lblKontoPDVKUF.TextSize = New System.Drawing.Size(86, 13)
        '
        'lbKontoCarinaKUF
        '
        Me.lbKontoCarinaKUF.Control = Me.txtKontoCarinaKUF
        Me.lbKontoCarinaKUF.Location = New System.Drawing.Point(0, 85)
        Me.lbKontoCarinaKUF.Name = "lbKontoCarinaKUF"
        Me.lbKontoCarinaKUF.Size = New System.Drawing.Size(244, 24)
        Me.lbKontoCarinaKUF.Text = "lbKontoCarinaKUF"
        Me.lbKontoCarinaKUF.TextSize = New System.Drawing.Size(86, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(290, 225)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(212, 72)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(290, 143)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(212, 82)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 215)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(290, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(212, 143)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(78, 48)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 297)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(212, 225)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(78, 72)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'laylbnKontoOsnovica
        '
        Me.laylbnKontoOsnovica.Control = Me.lbnKontoOsnovica
        Me.laylbnKontoOsnovica.Location = New System.Drawing.Point(212, 307)
        Me.laylbnKontoOsnovica.Name = "laylbnKontoOsnovica"
        Me.laylbnKontoOsnovica.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoOsnovica.Size = New System.Drawing.Size(90, 24)
        Me.laylbnKontoOsnovica.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.laylbnKontoOsnovica.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoOsnovica.TextVisible = False
        '
        'laylbnKontoPDV
        '
        Me.laylbnKontoPDV.Control = Me.lbnKontoPDV
        Me.laylbnKontoPDV.Location = New System.Drawing.Point(212, 365)
        Me.laylbnKontoPDV.Name = "laylbnKontoPDV"
        Me.laylbnKontoPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPDV.Size = New System.Drawing.Size(65, 24)
        Me.laylbnKontoPDV.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 0)
        Me.laylbnKontoPDV.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPDV.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(302, 307)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(200, 24)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(277, 341)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(225, 48)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 331)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(502, 10)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(0, 389)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(502, 20)
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'lbnKontoPar2
        '
        Me.lbnKontoPar2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoPar2.Location = New System.Drawing.Point(265, 79)
        Me.lbnKontoPar2.Name = "lbnKontoPar2"
        Me.lbnKontoPar2.Size = New System.Drawing.Size(238, 13)
        Me.lbnKontoPar2.StyleController = Me.LayoutZavisni
        Me.lbnKontoPar2.TabIndex = 50
        Me.lbnKontoPar2.Text = "lbnKontoPar2"
        '
        'laylbnKontoPar2
        '
        Me.laylbnKontoPar2.Control = Me.lbnKontoPar2
        Me.laylbnKontoPar2.Location = New System.Drawing.Point(244, 37)
        Me.laylbnKontoPar2.Name = "laylbnKontoPar2"
        Me.laylbnKontoPar2.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPar2.Size = New System.Drawing.Size(244, 24)
        Me.laylbnKontoPar2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoPar2.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPar2.TextVisible = False
        '
        'lbnKontoPDVKUF
        '
        Me.lbnKontoPDVKUF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoPDVKUF.Location = New System.Drawing.Point(265, 103)
        Me.lbnKontoPDVKUF.Name = "lbnKontoPDVKUF"
        Me.lbnKontoPDVKUF.Size = New System.Drawing.Size(238, 13)
        Me.lbnKontoPDVKUF.StyleController = Me.LayoutZavisni
        Me.lbnKontoPDVKUF.TabIndex = 51
        Me.lbnKontoPDVKUF.Text = "lbnKontoPDVKUF"
        '
        'laylbnKontoPDVKUF
        '
        Me.laylbnKontoPDVKUF.Control = Me.lbnKontoPDVKUF
        Me.laylbnKontoPDVKUF.Location = New System.Drawing.Point(244, 61)
        Me.laylbnKontoPDVKUF.Name = "laylbnKontoPDVKUF"
        Me.laylbnKontoPDVKUF.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoPDVKUF.Size = New System.Drawing.Size(244, 24)
        Me.laylbnKontoPDVKUF.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoPDVKUF.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoPDVKUF.TextVisible = False
        '
        'lbnKontoCarinaKUF
        '
        Me.lbnKontoCarinaKUF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoCarinaKUF.Location = New System.Drawing.Point(265, 127)
        Me.lbnKontoCarinaKUF.Name = "lbnKontoCarinaKUF"
        Me.lbnKontoCarinaKUF.Size = New System.Drawing.Size(238, 13)
        Me.lbnKontoCarinaKUF.StyleController = Me.LayoutZavisni
        Me.lbnKontoCarinaKUF.TabIndex = 52
        Me.lbnKontoCarinaKUF.Text = "lbnKontoCarinaKUF"
        '
        'laylbnKontoCarinaKUF
        '
        Me.laylbnKontoCarinaKUF.Control = Me.lbnKontoCarinaKUF
        Me.laylbnKontoCarinaKUF.Location = New System.Drawing.Point(244, 85)
        Me.laylbnKontoCarinaKUF.Name = "laylbnKontoCarinaKUF"
        Me.laylbnKontoCarinaKUF.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.laylbnKontoCarinaKUF.Size = New System.Drawing.Size(244, 24)
        Me.laylbnKontoCarinaKUF.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 3, 0)
        Me.laylbnKontoCarinaKUF.TextSize = New System.Drawing.Size(0, 0)
        Me.laylbnKontoCarinaKUF.TextVisible = False
        '
        'LinqForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 640)
        Me.Controls.Add(Me.LayoutZavisni)
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "LinqForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LinqForm"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.rgSpediterPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPDVKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoCarinaKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCarinaOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbKontoOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPDVKnjiga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDatumFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCarine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSpediterPlacaitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoPDVKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbKontoCarinaKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoOsnovica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoPDVKUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylbnKontoCarinaKUF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents txtKontoPar2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgSpediterPlaca As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtKontoPDVKUF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKontoCarinaKUF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceOsnovicaCarina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtKontoPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtKontoOsnovica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceOsnovica As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpPDVKnjiga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents deDatumFakture As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtFaktura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutZavisni As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblCarinaOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblIznos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbKontoOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPDVKnjiga As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDatumFakture As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblFaktura As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GCCarine As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblKontoPar2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rgSpediterPlacaitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKontoPDVKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbKontoCarinaKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lbnKontoPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoOsnovica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents laylbnKontoOsnovica As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents laylbnKontoPDV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lbnKontoPar2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents laylbnKontoPar2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbnKontoCarinaKUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPDVKUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents laylbnKontoPDVKUF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents laylbnKontoCarinaKUF As DevExpress.XtraLayout.LayoutControlItem
End Class
