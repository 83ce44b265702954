<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintLabeleDokument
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
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEAN13LokacijaVelicina = New DevExpress.XtraEditors.TextEdit()
        Me.txtCode128LokacijaVelicina = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.spinDuzinaNaziva = New DevExpress.XtraEditors.SpinEdit()
        Me.cboAnkaFont = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdAnkaHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAnkaCode128 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAnkaEAN = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAnkaHTML = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.spinFont = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.spinHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.spinWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.spinMarginBottom = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.spinMarginTop = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.spinMarginRight = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.spinMarginLeft = New DevExpress.XtraEditors.SpinEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_BESPLATNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txtEAN13LokacijaVelicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode128LokacijaVelicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinDuzinaNaziva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAnkaFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnkaCode128.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnkaEAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnkaHTML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMarginBottom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMarginTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMarginRight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMarginLeft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(621, 287)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl12.TabIndex = 72
        Me.LabelControl12.Text = "X,Y,W,H:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(621, 257)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl11.TabIndex = 71
        Me.LabelControl11.Text = "X,Y,W,H:"
        '
        'txtEAN13LokacijaVelicina
        '
        Me.txtEAN13LokacijaVelicina.EditValue = ""
        Me.txtEAN13LokacijaVelicina.EnterMoveNextControl = True
        Me.txtEAN13LokacijaVelicina.Location = New System.Drawing.Point(664, 255)
        Me.txtEAN13LokacijaVelicina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtEAN13LokacijaVelicina.Name = "txtEAN13LokacijaVelicina"
        Me.txtEAN13LokacijaVelicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtEAN13LokacijaVelicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEAN13LokacijaVelicina.Properties.MaxLength = 50
        Me.txtEAN13LokacijaVelicina.Size = New System.Drawing.Size(129, 20)
        Me.txtEAN13LokacijaVelicina.TabIndex = 70
        '
        'txtCode128LokacijaVelicina
        '
        Me.txtCode128LokacijaVelicina.EditValue = ""
        Me.txtCode128LokacijaVelicina.EnterMoveNextControl = True
        Me.txtCode128LokacijaVelicina.Location = New System.Drawing.Point(664, 284)
        Me.txtCode128LokacijaVelicina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtCode128LokacijaVelicina.Name = "txtCode128LokacijaVelicina"
        Me.txtCode128LokacijaVelicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCode128LokacijaVelicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCode128LokacijaVelicina.Properties.MaxLength = 50
        Me.txtCode128LokacijaVelicina.Size = New System.Drawing.Size(129, 20)
        Me.txtCode128LokacijaVelicina.TabIndex = 53
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(824, 257)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl8.TabIndex = 69
        Me.LabelControl8.Text = "Max duž.naziva"
        '
        'spinDuzinaNaziva
        '
        Me.spinDuzinaNaziva.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinDuzinaNaziva.EnterMoveNextControl = True
        Me.spinDuzinaNaziva.Location = New System.Drawing.Point(893, 254)
        Me.spinDuzinaNaziva.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinDuzinaNaziva.Name = "spinDuzinaNaziva"
        Me.spinDuzinaNaziva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinDuzinaNaziva.Properties.IsFloatValue = False
        Me.spinDuzinaNaziva.Properties.Mask.EditMask = "N00"
        Me.spinDuzinaNaziva.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinDuzinaNaziva.Size = New System.Drawing.Size(39, 20)
        Me.spinDuzinaNaziva.TabIndex = 68
        '
        'cboAnkaFont
        '
        Me.cboAnkaFont.EnterMoveNextControl = True
        Me.cboAnkaFont.Location = New System.Drawing.Point(717, 48)
        Me.cboAnkaFont.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.cboAnkaFont.Name = "cboAnkaFont"
        Me.cboAnkaFont.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAnkaFont.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAnkaFont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAnkaFont.Properties.NullText = ""
        Me.cboAnkaFont.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAnkaFont.Properties.ShowFooter = False
        Me.cboAnkaFont.Properties.ShowHeader = False
        Me.cboAnkaFont.Size = New System.Drawing.Size(97, 20)
        Me.cboAnkaFont.TabIndex = 55
        '
        'cmdAnkaHelp
        '
        Me.cmdAnkaHelp.Location = New System.Drawing.Point(892, 282)
        Me.cmdAnkaHelp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdAnkaHelp.Name = "cmdAnkaHelp"
        Me.cmdAnkaHelp.Size = New System.Drawing.Size(39, 23)
        Me.cmdAnkaHelp.TabIndex = 67
        Me.cmdAnkaHelp.Text = "Help"
        '
        'chkAnkaCode128
        '
        Me.chkAnkaCode128.EditValue = True
        Me.chkAnkaCode128.EnterMoveNextControl = True
        Me.chkAnkaCode128.Location = New System.Drawing.Point(494, 281)
        Me.chkAnkaCode128.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkAnkaCode128.Name = "chkAnkaCode128"
        Me.chkAnkaCode128.Properties.Caption = "Code128"
        Me.chkAnkaCode128.Size = New System.Drawing.Size(104, 20)
        Me.chkAnkaCode128.TabIndex = 58
        '
        'chkAnkaEAN
        '
        Me.chkAnkaEAN.EditValue = True
        Me.chkAnkaEAN.EnterMoveNextControl = True
        Me.chkAnkaEAN.Location = New System.Drawing.Point(494, 255)
        Me.chkAnkaEAN.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkAnkaEAN.Name = "chkAnkaEAN"
        Me.chkAnkaEAN.Properties.Caption = "EAN"
        Me.chkAnkaEAN.Size = New System.Drawing.Size(104, 20)
        Me.chkAnkaEAN.TabIndex = 56
        '
        'txtAnkaHTML
        '
        Me.txtAnkaHTML.EnterMoveNextControl = True
        Me.txtAnkaHTML.Location = New System.Drawing.Point(494, 74)
        Me.txtAnkaHTML.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtAnkaHTML.Name = "txtAnkaHTML"
        Me.txtAnkaHTML.Properties.AcceptsTab = True
        Me.txtAnkaHTML.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAnkaHTML.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAnkaHTML.Properties.MaxLength = 1000
        Me.txtAnkaHTML.Size = New System.Drawing.Size(436, 175)
        Me.txtAnkaHTML.TabIndex = 66
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(824, 51)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl7.TabIndex = 65
        Me.LabelControl7.Text = "Font Size"
        '
        'spinFont
        '
        Me.spinFont.EditValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.spinFont.EnterMoveNextControl = True
        Me.spinFont.Location = New System.Drawing.Point(884, 48)
        Me.spinFont.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinFont.Name = "spinFont"
        Me.spinFont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinFont.Properties.IsFloatValue = False
        Me.spinFont.Properties.Mask.EditMask = "N00"
        Me.spinFont.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.spinFont.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinFont.Size = New System.Drawing.Size(47, 20)
        Me.spinFont.TabIndex = 64
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(603, 51)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl9.TabIndex = 63
        Me.LabelControl9.Text = "Height"
        '
        'spinHeight
        '
        Me.spinHeight.EditValue = New Decimal(New Integer() {450, 0, 0, 0})
        Me.spinHeight.EnterMoveNextControl = True
        Me.spinHeight.Location = New System.Drawing.Point(656, 48)
        Me.spinHeight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinHeight.Name = "spinHeight"
        Me.spinHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinHeight.Properties.IsFloatValue = False
        Me.spinHeight.Properties.Mask.EditMask = "N00"
        Me.spinHeight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spinHeight.Size = New System.Drawing.Size(47, 20)
        Me.spinHeight.TabIndex = 62
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(496, 51)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl10.TabIndex = 61
        Me.LabelControl10.Text = "Width"
        '
        'spinWidth
        '
        Me.spinWidth.EditValue = New Decimal(New Integer() {450, 0, 0, 0})
        Me.spinWidth.EnterMoveNextControl = True
        Me.spinWidth.Location = New System.Drawing.Point(546, 48)
        Me.spinWidth.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinWidth.Name = "spinWidth"
        Me.spinWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinWidth.Properties.IsFloatValue = False
        Me.spinWidth.Properties.Mask.EditMask = "N00"
        Me.spinWidth.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spinWidth.Size = New System.Drawing.Size(47, 20)
        Me.spinWidth.TabIndex = 60
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(824, 25)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl6.TabIndex = 59
        Me.LabelControl6.Text = "Margin Bottom"
        '
        'spinMarginBottom
        '
        Me.spinMarginBottom.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMarginBottom.EnterMoveNextControl = True
        Me.spinMarginBottom.Location = New System.Drawing.Point(884, 22)
        Me.spinMarginBottom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinMarginBottom.Name = "spinMarginBottom"
        Me.spinMarginBottom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMarginBottom.Properties.IsFloatValue = False
        Me.spinMarginBottom.Properties.Mask.EditMask = "N00"
        Me.spinMarginBottom.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinMarginBottom.Size = New System.Drawing.Size(47, 20)
        Me.spinMarginBottom.TabIndex = 57
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(717, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "Margin Top"
        '
        'spinMarginTop
        '
        Me.spinMarginTop.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMarginTop.EnterMoveNextControl = True
        Me.spinMarginTop.Location = New System.Drawing.Point(767, 22)
        Me.spinMarginTop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinMarginTop.Name = "spinMarginTop"
        Me.spinMarginTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMarginTop.Properties.IsFloatValue = False
        Me.spinMarginTop.Properties.Mask.EditMask = "N00"
        Me.spinMarginTop.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinMarginTop.Size = New System.Drawing.Size(47, 20)
        Me.spinMarginTop.TabIndex = 52
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(603, 25)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl4.TabIndex = 51
        Me.LabelControl4.Text = "Margin Right"
        '
        'spinMarginRight
        '
        Me.spinMarginRight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMarginRight.EnterMoveNextControl = True
        Me.spinMarginRight.Location = New System.Drawing.Point(656, 22)
        Me.spinMarginRight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinMarginRight.Name = "spinMarginRight"
        Me.spinMarginRight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMarginRight.Properties.IsFloatValue = False
        Me.spinMarginRight.Properties.Mask.EditMask = "N00"
        Me.spinMarginRight.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinMarginRight.Size = New System.Drawing.Size(47, 20)
        Me.spinMarginRight.TabIndex = 50
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(496, 25)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl3.TabIndex = 49
        Me.LabelControl3.Text = "Margin Left"
        '
        'spinMarginLeft
        '
        Me.spinMarginLeft.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMarginLeft.EnterMoveNextControl = True
        Me.spinMarginLeft.Location = New System.Drawing.Point(546, 22)
        Me.spinMarginLeft.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.spinMarginLeft.Name = "spinMarginLeft"
        Me.spinMarginLeft.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMarginLeft.Properties.IsFloatValue = False
        Me.spinMarginLeft.Properties.Mask.EditMask = "N00"
        Me.spinMarginLeft.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinMarginLeft.Size = New System.Drawing.Size(47, 20)
        Me.spinMarginLeft.TabIndex = 48
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(846, 464)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 32)
        Me.btnPrint.TabIndex = 73
        Me.btnPrint.Text = "btnPrint"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(11, 464)
        Me.btnOtkazi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(85, 32)
        Me.btnOtkazi.TabIndex = 74
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'GCZag
        '
        Me.GCZag.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCZag.Location = New System.Drawing.Point(9, 51)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(479, 407)
        Me.GCZag.TabIndex = 75
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_PRIMALAC, Me.colRMZ_PRIMALACOPIS, Me.colRMZ_ISPORUKA_STATUS, Me.colRMZ_ISPORUKA_BESPLATNA, Me.colISPORUKA_STATUS, Me.colRMZ_VD, Me.colISPORUKA_NACIN})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsSelection.MultiSelect = True
        Me.GVZag.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.OptionsView.ShowIndicator = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.MinWidth = 17
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.Width = 62
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "sklad"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 62
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.Width = 72
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "DOK"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.MinWidth = 17
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 83
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "DATDOK"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.MinWidth = 17
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 62
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "KUPACID"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.MinWidth = 17
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Width = 86
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.Caption = "KUPAC"
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.MinWidth = 17
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 3
        Me.colPARTNERNAZIV.Width = 98
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "OBRJEDID"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.MinWidth = 17
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Width = 53
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.Caption = "OBRJED"
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.MinWidth = 17
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOBRJEDNAZIV.Width = 62
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.Caption = "PRIMALACID"
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.MinWidth = 17
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PRIMALAC.Width = 62
        '
        'colRMZ_PRIMALACOPIS
        '
        Me.colRMZ_PRIMALACOPIS.Caption = "PRIMALAC"
        Me.colRMZ_PRIMALACOPIS.FieldName = "PRIMALACNAZIV"
        Me.colRMZ_PRIMALACOPIS.MinWidth = 17
        Me.colRMZ_PRIMALACOPIS.Name = "colRMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_PRIMALACOPIS.Visible = True
        Me.colRMZ_PRIMALACOPIS.VisibleIndex = 4
        Me.colRMZ_PRIMALACOPIS.Width = 172
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.MinWidth = 17
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_ISPORUKA_STATUS.Width = 62
        '
        'colRMZ_ISPORUKA_BESPLATNA
        '
        Me.colRMZ_ISPORUKA_BESPLATNA.FieldName = "RMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.MinWidth = 17
        Me.colRMZ_ISPORUKA_BESPLATNA.Name = "colRMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_BESPLATNA.Width = 62
        '
        'colISPORUKA_STATUS
        '
        Me.colISPORUKA_STATUS.FieldName = "ISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.MinWidth = 17
        Me.colISPORUKA_STATUS.Name = "colISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_STATUS.Width = 62
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 25)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(289, 13)
        Me.LabelControl1.TabIndex = 76
        Me.LabelControl1.Text = "Prikazuju se samo predračuni u statusu Spremno za isporuku"
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "vd"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.Width = 62
        '
        'colISPORUKA_NACIN
        '
        Me.colISPORUKA_NACIN.Caption = "nacin isporuke"
        Me.colISPORUKA_NACIN.FieldName = "ISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.Name = "colISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_NACIN.Width = 62
        '
        'PrintLabeleDokument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(941, 508)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GCZag)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtEAN13LokacijaVelicina)
        Me.Controls.Add(Me.txtCode128LokacijaVelicina)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.spinDuzinaNaziva)
        Me.Controls.Add(Me.cboAnkaFont)
        Me.Controls.Add(Me.cmdAnkaHelp)
        Me.Controls.Add(Me.chkAnkaCode128)
        Me.Controls.Add(Me.chkAnkaEAN)
        Me.Controls.Add(Me.txtAnkaHTML)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.spinFont)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.spinHeight)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.spinWidth)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.spinMarginBottom)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.spinMarginTop)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.spinMarginRight)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.spinMarginLeft)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintLabeleDokument"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrintLabeleDokument"
        CType(Me.txtEAN13LokacijaVelicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode128LokacijaVelicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinDuzinaNaziva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAnkaFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnkaCode128.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnkaEAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnkaHTML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMarginBottom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMarginTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMarginRight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMarginLeft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEAN13LokacijaVelicina As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCode128LokacijaVelicina As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinDuzinaNaziva As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboAnkaFont As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdAnkaHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAnkaCode128 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAnkaEAN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtAnkaHTML As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinFont As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMarginBottom As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMarginTop As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMarginRight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMarginLeft As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALACOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_BESPLATNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
End Class
