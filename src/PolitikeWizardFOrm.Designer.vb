<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PolitikeWizardForm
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
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GPWelcome = New DevExpress.XtraEditors.GroupControl()
        Me.chkSuperPolje = New DevExpress.XtraEditors.CheckEdit()
        Me.teVrijediDo = New DevExpress.XtraEditors.TimeEdit()
        Me.teVrijediOd = New DevExpress.XtraEditors.TimeEdit()
        Me.lblTipPolitike = New DevExpress.XtraEditors.LabelControl()
        Me.cboTip = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPrioritet = New DevExpress.XtraEditors.LabelControl()
        Me.spinPrioritet = New DevExpress.XtraEditors.SpinEdit()
        Me.lblVrijediDO = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrijediOD = New DevExpress.XtraEditors.LabelControl()
        Me.deVrijediDO = New DevExpress.XtraEditors.DateEdit()
        Me.deVrijediOD = New DevExpress.XtraEditors.DateEdit()
        Me.cePRO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPRO = New DevExpress.XtraEditors.LabelControl()
        Me.ceMP = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMP = New DevExpress.XtraEditors.LabelControl()
        Me.ceVP = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVP = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.GCTipPartnera = New DevExpress.XtraGrid.GridControl()
        Me.GVTipPartnera = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTipPartnera_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipPartnera_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Partner_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_PartnerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_PartnerNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_PartnerTip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.GWProizvodjaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Proizvodjac_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ProizvodjacID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ProizvodjacNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.GVGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Grupa_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_GrupaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_KategorijaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_GrupaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCArtikal = New DevExpress.XtraGrid.GridControl()
        Me.GVArtikal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Artikal_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalMarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ArtikalRang = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.ceSVI = New DevExpress.XtraEditors.CheckEdit()
        Me.GCMarka = New DevExpress.XtraGrid.GridControl()
        Me.GVMarka = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMarka_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCRang = New DevExpress.XtraGrid.GridControl()
        Me.GVRang = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRang_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSkladiste = New DevExpress.XtraGrid.GridControl()
        Me.GVSkladiste = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSkladiste_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GPWelcome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPWelcome.SuspendLayout()
        CType(Me.chkSuperPolje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVrijediDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVrijediOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPrioritet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediDO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediDO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediOD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVrijediOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePRO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCTipPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVTipPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCArtikal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVArtikal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSVI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSkladiste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSkladiste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Appearance.Options.UseTextOptions = True
        Me.btnNext.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNext.Location = New System.Drawing.Point(526, 474)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(96, 32)
        Me.btnNext.TabIndex = 14
        Me.btnNext.Text = "next"
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.Location = New System.Drawing.Point(424, 474)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(96, 32)
        Me.btnPrev.TabIndex = 13
        Me.btnPrev.Text = "prev"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 474)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "izlaz"
        '
        'GPWelcome
        '
        Me.GPWelcome.Controls.Add(Me.chkSuperPolje)
        Me.GPWelcome.Controls.Add(Me.teVrijediDo)
        Me.GPWelcome.Controls.Add(Me.teVrijediOd)
        Me.GPWelcome.Controls.Add(Me.lblTipPolitike)
        Me.GPWelcome.Controls.Add(Me.cboTip)
        Me.GPWelcome.Controls.Add(Me.lblPrioritet)
        Me.GPWelcome.Controls.Add(Me.spinPrioritet)
        Me.GPWelcome.Controls.Add(Me.lblVrijediDO)
        Me.GPWelcome.Controls.Add(Me.lblVrijediOD)
        Me.GPWelcome.Controls.Add(Me.deVrijediDO)
        Me.GPWelcome.Controls.Add(Me.deVrijediOD)
        Me.GPWelcome.Controls.Add(Me.cePRO)
        Me.GPWelcome.Controls.Add(Me.lblPRO)
        Me.GPWelcome.Controls.Add(Me.ceMP)
        Me.GPWelcome.Controls.Add(Me.lblMP)
        Me.GPWelcome.Controls.Add(Me.ceVP)
        Me.GPWelcome.Controls.Add(Me.lblVP)
        Me.GPWelcome.Controls.Add(Me.txtNapomena)
        Me.GPWelcome.Controls.Add(Me.lblNapomena)
        Me.GPWelcome.Location = New System.Drawing.Point(12, 114)
        Me.GPWelcome.Name = "GPWelcome"
        Me.GPWelcome.Size = New System.Drawing.Size(610, 354)
        Me.GPWelcome.TabIndex = 16
        Me.GPWelcome.Text = "welcome"
        '
        'chkSuperPolje
        '
        Me.chkSuperPolje.EnterMoveNextControl = True
        Me.chkSuperPolje.Location = New System.Drawing.Point(341, 228)
        Me.chkSuperPolje.Name = "chkSuperPolje"
        Me.chkSuperPolje.Properties.Caption = "chkSuperPoljeSuperPrioritet"
        Me.chkSuperPolje.Size = New System.Drawing.Size(179, 20)
        Me.chkSuperPolje.TabIndex = 18
        '
        'teVrijediDo
        '
        Me.teVrijediDo.EditValue = New Date(2016, 4, 6, 23, 59, 59, 0)
        Me.teVrijediDo.Location = New System.Drawing.Point(340, 296)
        Me.teVrijediDo.Name = "teVrijediDo"
        Me.teVrijediDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVrijediDo.Size = New System.Drawing.Size(85, 20)
        Me.teVrijediDo.TabIndex = 17
        '
        'teVrijediOd
        '
        Me.teVrijediOd.EditValue = New Date(2016, 4, 6, 0, 0, 0, 0)
        Me.teVrijediOd.Location = New System.Drawing.Point(340, 270)
        Me.teVrijediOd.Name = "teVrijediOd"
        Me.teVrijediOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVrijediOd.Size = New System.Drawing.Size(85, 20)
        Me.teVrijediOd.TabIndex = 16
        '
        'lblTipPolitike
        '
        Me.lblTipPolitike.Location = New System.Drawing.Point(96, 97)
        Me.lblTipPolitike.Name = "lblTipPolitike"
        Me.lblTipPolitike.Size = New System.Drawing.Size(57, 13)
        Me.lblTipPolitike.TabIndex = 2
        Me.lblTipPolitike.Text = "lblTipPolitike"
        '
        'cboTip
        '
        Me.cboTip.EnterMoveNextControl = True
        Me.cboTip.Location = New System.Drawing.Point(229, 94)
        Me.cboTip.Name = "cboTip"
        Me.cboTip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTip.Properties.DropDownRows = 2
        Me.cboTip.Properties.ImmediatePopup = True
        Me.cboTip.Properties.NullText = ""
        Me.cboTip.Properties.ShowFooter = False
        Me.cboTip.Properties.ShowHeader = False
        Me.cboTip.Size = New System.Drawing.Size(292, 20)
        Me.cboTip.TabIndex = 3
        '
        'lblPrioritet
        '
        Me.lblPrioritet.Location = New System.Drawing.Point(96, 231)
        Me.lblPrioritet.Name = "lblPrioritet"
        Me.lblPrioritet.Size = New System.Drawing.Size(48, 13)
        Me.lblPrioritet.TabIndex = 10
        Me.lblPrioritet.Text = "lblPrioritet"
        '
        'spinPrioritet
        '
        Me.spinPrioritet.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPrioritet.EnterMoveNextControl = True
        Me.spinPrioritet.Location = New System.Drawing.Point(229, 228)
        Me.spinPrioritet.Name = "spinPrioritet"
        Me.spinPrioritet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinPrioritet.Properties.IsFloatValue = False
        Me.spinPrioritet.Properties.Mask.EditMask = "N00"
        Me.spinPrioritet.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.spinPrioritet.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPrioritet.Size = New System.Drawing.Size(106, 20)
        Me.spinPrioritet.TabIndex = 11
        '
        'lblVrijediDO
        '
        Me.lblVrijediDO.Location = New System.Drawing.Point(96, 299)
        Me.lblVrijediDO.Name = "lblVrijediDO"
        Me.lblVrijediDO.Size = New System.Drawing.Size(54, 13)
        Me.lblVrijediDO.TabIndex = 14
        Me.lblVrijediDO.Text = "lblVrijediDO"
        '
        'lblVrijediOD
        '
        Me.lblVrijediOD.Location = New System.Drawing.Point(96, 273)
        Me.lblVrijediOD.Name = "lblVrijediOD"
        Me.lblVrijediOD.Size = New System.Drawing.Size(54, 13)
        Me.lblVrijediOD.TabIndex = 12
        Me.lblVrijediOD.Text = "lblVrijediOD"
        '
        'deVrijediDO
        '
        Me.deVrijediDO.EditValue = Nothing
        Me.deVrijediDO.EnterMoveNextControl = True
        Me.deVrijediDO.Location = New System.Drawing.Point(229, 296)
        Me.deVrijediDO.Name = "deVrijediDO"
        Me.deVrijediDO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deVrijediDO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deVrijediDO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVrijediDO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVrijediDO.Properties.Mask.EditMask = ""
        Me.deVrijediDO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deVrijediDO.Properties.MaxLength = 100
        Me.deVrijediDO.Size = New System.Drawing.Size(105, 20)
        Me.deVrijediDO.TabIndex = 15
        '
        'deVrijediOD
        '
        Me.deVrijediOD.EditValue = Nothing
        Me.deVrijediOD.EnterMoveNextControl = True
        Me.deVrijediOD.Location = New System.Drawing.Point(229, 270)
        Me.deVrijediOD.Name = "deVrijediOD"
        Me.deVrijediOD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deVrijediOD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deVrijediOD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVrijediOD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVrijediOD.Properties.Mask.EditMask = ""
        Me.deVrijediOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deVrijediOD.Properties.MaxLength = 100
        Me.deVrijediOD.Size = New System.Drawing.Size(105, 20)
        Me.deVrijediOD.TabIndex = 13
        '
        'cePRO
        '
        Me.cePRO.EnterMoveNextControl = True
        Me.cePRO.Location = New System.Drawing.Point(229, 181)
        Me.cePRO.Name = "cePRO"
        Me.cePRO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePRO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePRO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePRO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePRO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRO.Properties.EditFormat.FormatString = "n2"
        Me.cePRO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRO.Properties.Mask.EditMask = "n2"
        Me.cePRO.Properties.Precision = 2
        Me.cePRO.Properties.ShowCloseButton = True
        Me.cePRO.Size = New System.Drawing.Size(105, 20)
        Me.cePRO.TabIndex = 9
        '
        'lblPRO
        '
        Me.lblPRO.Location = New System.Drawing.Point(96, 184)
        Me.lblPRO.Name = "lblPRO"
        Me.lblPRO.Size = New System.Drawing.Size(31, 13)
        Me.lblPRO.TabIndex = 8
        Me.lblPRO.Text = "lblPRO"
        '
        'ceMP
        '
        Me.ceMP.EnterMoveNextControl = True
        Me.ceMP.Location = New System.Drawing.Point(229, 155)
        Me.ceMP.Name = "ceMP"
        Me.ceMP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMP.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMP.Properties.EditFormat.FormatString = "n2"
        Me.ceMP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMP.Properties.Mask.EditMask = "n2"
        Me.ceMP.Properties.Precision = 2
        Me.ceMP.Properties.ShowCloseButton = True
        Me.ceMP.Size = New System.Drawing.Size(105, 20)
        Me.ceMP.TabIndex = 7
        '
        'lblMP
        '
        Me.lblMP.Location = New System.Drawing.Point(96, 158)
        Me.lblMP.Name = "lblMP"
        Me.lblMP.Size = New System.Drawing.Size(24, 13)
        Me.lblMP.TabIndex = 6
        Me.lblMP.Text = "lblMP"
        '
        'ceVP
        '
        Me.ceVP.EnterMoveNextControl = True
        Me.ceVP.Location = New System.Drawing.Point(229, 129)
        Me.ceVP.Name = "ceVP"
        Me.ceVP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVP.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVP.Properties.EditFormat.FormatString = "n2"
        Me.ceVP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVP.Properties.Mask.EditMask = "n2"
        Me.ceVP.Properties.Precision = 2
        Me.ceVP.Properties.ShowCloseButton = True
        Me.ceVP.Size = New System.Drawing.Size(105, 20)
        Me.ceVP.TabIndex = 5
        '
        'lblVP
        '
        Me.lblVP.Location = New System.Drawing.Point(96, 132)
        Me.lblVP.Name = "lblVP"
        Me.lblVP.Size = New System.Drawing.Size(22, 13)
        Me.lblVP.TabIndex = 4
        Me.lblVP.Text = "lblVP"
        '
        'txtNapomena
        '
        Me.txtNapomena.EditValue = ""
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(229, 68)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 50
        Me.txtNapomena.Size = New System.Drawing.Size(292, 20)
        Me.txtNapomena.TabIndex = 1
        '
        'lblNapomena
        '
        Me.lblNapomena.Location = New System.Drawing.Point(96, 71)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 0
        Me.lblNapomena.Text = "lblNapomena"
        '
        'GCTipPartnera
        '
        Me.GCTipPartnera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCTipPartnera.Location = New System.Drawing.Point(1000, 113)
        Me.GCTipPartnera.MainView = Me.GVTipPartnera
        Me.GCTipPartnera.Name = "GCTipPartnera"
        Me.GCTipPartnera.Size = New System.Drawing.Size(610, 354)
        Me.GCTipPartnera.TabIndex = 17
        Me.GCTipPartnera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVTipPartnera})
        Me.GCTipPartnera.Visible = False
        '
        'GVTipPartnera
        '
        Me.GVTipPartnera.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipPartnera_Flag, Me.colTipPartnera_NAZIV})
        Me.GVTipPartnera.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVTipPartnera.GridControl = Me.GCTipPartnera
        Me.GVTipPartnera.Name = "GVTipPartnera"
        Me.GVTipPartnera.OptionsNavigation.UseTabKey = False
        Me.GVTipPartnera.OptionsSelection.MultiSelect = True
        Me.GVTipPartnera.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVTipPartnera.OptionsView.ShowAutoFilterRow = True
        Me.GVTipPartnera.OptionsView.ShowGroupPanel = False
        Me.GVTipPartnera.OptionsView.ShowIndicator = False
        '
        'colTipPartnera_Flag
        '
        Me.colTipPartnera_Flag.Caption = "MyFlag"
        Me.colTipPartnera_Flag.FieldName = "MyFlag"
        Me.colTipPartnera_Flag.Name = "colTipPartnera_Flag"
        Me.colTipPartnera_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colTipPartnera_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colTipPartnera_Flag.OptionsColumn.FixedWidth = True
        Me.colTipPartnera_Flag.OptionsColumn.ShowCaption = False
        Me.colTipPartnera_Flag.Width = 40
        '
        'colTipPartnera_NAZIV
        '
        Me.colTipPartnera_NAZIV.FieldName = "P_TIPPARTNERA"
        Me.colTipPartnera_NAZIV.Name = "colTipPartnera_NAZIV"
        Me.colTipPartnera_NAZIV.OptionsColumn.AllowEdit = False
        Me.colTipPartnera_NAZIV.OptionsColumn.AllowFocus = False
        Me.colTipPartnera_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colTipPartnera_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colTipPartnera_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTipPartnera_NAZIV.Visible = True
        Me.colTipPartnera_NAZIV.VisibleIndex = 1
        Me.colTipPartnera_NAZIV.Width = 418
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(1000, 113)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(610, 354)
        Me.GCPartneri.TabIndex = 18
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri})
        Me.GCPartneri.Visible = False
        '
        'GVPartneri
        '
        Me.GVPartneri.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Partner_Flag, Me.col_PartnerID, Me.col_PartnerNaziv, Me.col_PartnerTip})
        Me.GVPartneri.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsNavigation.UseTabKey = False
        Me.GVPartneri.OptionsSelection.MultiSelect = True
        Me.GVPartneri.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVPartneri.OptionsView.ShowAutoFilterRow = True
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        Me.GVPartneri.OptionsView.ShowIndicator = False
        '
        'col_Partner_Flag
        '
        Me.col_Partner_Flag.Caption = "MyFlag"
        Me.col_Partner_Flag.FieldName = "MyFlag"
        Me.col_Partner_Flag.Name = "col_Partner_Flag"
        Me.col_Partner_Flag.OptionsColumn.AllowSize = False
        Me.col_Partner_Flag.OptionsColumn.FixedWidth = True
        Me.col_Partner_Flag.OptionsColumn.ShowCaption = False
        Me.col_Partner_Flag.Width = 40
        '
        'col_PartnerID
        '
        Me.col_PartnerID.FieldName = "P_SIFRA"
        Me.col_PartnerID.Name = "col_PartnerID"
        Me.col_PartnerID.OptionsColumn.AllowEdit = False
        Me.col_PartnerID.OptionsColumn.AllowFocus = False
        Me.col_PartnerID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerID.OptionsColumn.FixedWidth = True
        Me.col_PartnerID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_PartnerID.Visible = True
        Me.col_PartnerID.VisibleIndex = 1
        Me.col_PartnerID.Width = 138
        '
        'col_PartnerNaziv
        '
        Me.col_PartnerNaziv.FieldName = "P_NAZIV"
        Me.col_PartnerNaziv.Name = "col_PartnerNaziv"
        Me.col_PartnerNaziv.OptionsColumn.AllowEdit = False
        Me.col_PartnerNaziv.OptionsColumn.AllowFocus = False
        Me.col_PartnerNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_PartnerNaziv.Visible = True
        Me.col_PartnerNaziv.VisibleIndex = 2
        Me.col_PartnerNaziv.Width = 302
        '
        'col_PartnerTip
        '
        Me.col_PartnerTip.FieldName = "P_TIPPARTNERA"
        Me.col_PartnerTip.Name = "col_PartnerTip"
        Me.col_PartnerTip.OptionsColumn.AllowEdit = False
        Me.col_PartnerTip.OptionsColumn.AllowFocus = False
        Me.col_PartnerTip.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerTip.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_PartnerTip.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_PartnerTip.Visible = True
        Me.col_PartnerTip.VisibleIndex = 3
        Me.col_PartnerTip.Width = 118
        '
        'GCProizvodjaci
        '
        Me.GCProizvodjaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCProizvodjaci.Location = New System.Drawing.Point(1000, 114)
        Me.GCProizvodjaci.MainView = Me.GWProizvodjaci
        Me.GCProizvodjaci.Name = "GCProizvodjaci"
        Me.GCProizvodjaci.Size = New System.Drawing.Size(610, 354)
        Me.GCProizvodjaci.TabIndex = 19
        Me.GCProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWProizvodjaci})
        Me.GCProizvodjaci.Visible = False
        '
        'GWProizvodjaci
        '
        Me.GWProizvodjaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Proizvodjac_Flag, Me.col_ProizvodjacID, Me.col_ProizvodjacNaziv})
        Me.GWProizvodjaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWProizvodjaci.GridControl = Me.GCProizvodjaci
        Me.GWProizvodjaci.Name = "GWProizvodjaci"
        Me.GWProizvodjaci.OptionsNavigation.UseTabKey = False
        Me.GWProizvodjaci.OptionsSelection.MultiSelect = True
        Me.GWProizvodjaci.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GWProizvodjaci.OptionsView.ShowAutoFilterRow = True
        Me.GWProizvodjaci.OptionsView.ShowGroupPanel = False
        Me.GWProizvodjaci.OptionsView.ShowIndicator = False
        '
        'col_Proizvodjac_Flag
        '
        Me.col_Proizvodjac_Flag.Caption = "MyFlag"
        Me.col_Proizvodjac_Flag.FieldName = "MyFlag"
        Me.col_Proizvodjac_Flag.Name = "col_Proizvodjac_Flag"
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Proizvodjac_Flag.OptionsColumn.FixedWidth = True
        Me.col_Proizvodjac_Flag.OptionsColumn.ShowCaption = False
        Me.col_Proizvodjac_Flag.Width = 40
        '
        'col_ProizvodjacID
        '
        Me.col_ProizvodjacID.FieldName = "P_SIFRA"
        Me.col_ProizvodjacID.Name = "col_ProizvodjacID"
        Me.col_ProizvodjacID.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacID.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacID.OptionsColumn.FixedWidth = True
        Me.col_ProizvodjacID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ProizvodjacID.Visible = True
        Me.col_ProizvodjacID.VisibleIndex = 1
        Me.col_ProizvodjacID.Width = 138
        '
        'col_ProizvodjacNaziv
        '
        Me.col_ProizvodjacNaziv.FieldName = "P_NAZIV"
        Me.col_ProizvodjacNaziv.Name = "col_ProizvodjacNaziv"
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ProizvodjacNaziv.Visible = True
        Me.col_ProizvodjacNaziv.VisibleIndex = 2
        Me.col_ProizvodjacNaziv.Width = 418
        '
        'GCGrupe
        '
        Me.GCGrupe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCGrupe.Location = New System.Drawing.Point(1000, 114)
        Me.GCGrupe.MainView = Me.GVGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(610, 354)
        Me.GCGrupe.TabIndex = 20
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGrupe})
        Me.GCGrupe.Visible = False
        '
        'GVGrupe
        '
        Me.GVGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Grupa_Flag, Me.col_GrupaNaziv, Me.col_KategorijaNaziv, Me.col_GrupaID})
        Me.GVGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVGrupe.GridControl = Me.GCGrupe
        Me.GVGrupe.Name = "GVGrupe"
        Me.GVGrupe.OptionsNavigation.UseTabKey = False
        Me.GVGrupe.OptionsSelection.MultiSelect = True
        Me.GVGrupe.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVGrupe.OptionsView.ShowAutoFilterRow = True
        Me.GVGrupe.OptionsView.ShowGroupPanel = False
        Me.GVGrupe.OptionsView.ShowIndicator = False
        '
        'col_Grupa_Flag
        '
        Me.col_Grupa_Flag.Caption = "MyFlag"
        Me.col_Grupa_Flag.FieldName = "MyFlag"
        Me.col_Grupa_Flag.Name = "col_Grupa_Flag"
        Me.col_Grupa_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Grupa_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Grupa_Flag.OptionsColumn.FixedWidth = True
        Me.col_Grupa_Flag.OptionsColumn.ShowCaption = False
        Me.col_Grupa_Flag.Width = 40
        '
        'col_GrupaNaziv
        '
        Me.col_GrupaNaziv.FieldName = "AGP_NAZIV"
        Me.col_GrupaNaziv.Name = "col_GrupaNaziv"
        Me.col_GrupaNaziv.OptionsColumn.AllowEdit = False
        Me.col_GrupaNaziv.OptionsColumn.AllowFocus = False
        Me.col_GrupaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_GrupaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_GrupaNaziv.OptionsColumn.FixedWidth = True
        Me.col_GrupaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_GrupaNaziv.Visible = True
        Me.col_GrupaNaziv.VisibleIndex = 1
        Me.col_GrupaNaziv.Width = 249
        '
        'col_KategorijaNaziv
        '
        Me.col_KategorijaNaziv.FieldName = "AGP_KATEGORIJA"
        Me.col_KategorijaNaziv.Name = "col_KategorijaNaziv"
        Me.col_KategorijaNaziv.OptionsColumn.AllowEdit = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowFocus = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_KategorijaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_KategorijaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_KategorijaNaziv.Visible = True
        Me.col_KategorijaNaziv.VisibleIndex = 2
        Me.col_KategorijaNaziv.Width = 307
        '
        'col_GrupaID
        '
        Me.col_GrupaID.FieldName = "AGP_ID"
        Me.col_GrupaID.Name = "col_GrupaID"
        Me.col_GrupaID.OptionsColumn.AllowEdit = False
        Me.col_GrupaID.OptionsColumn.AllowFocus = False
        Me.col_GrupaID.OptionsColumn.ShowInCustomizationForm = False
        Me.col_GrupaID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'GCArtikal
        '
        Me.GCArtikal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCArtikal.Location = New System.Drawing.Point(1000, 114)
        Me.GCArtikal.MainView = Me.GVArtikal
        Me.GCArtikal.Name = "GCArtikal"
        Me.GCArtikal.Size = New System.Drawing.Size(610, 354)
        Me.GCArtikal.TabIndex = 21
        Me.GCArtikal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVArtikal})
        Me.GCArtikal.Visible = False
        '
        'GVArtikal
        '
        Me.GVArtikal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Artikal_Flag, Me.col_ArtikalID, Me.col_ArtikalNaziv, Me.col_ArtikalProizvodjac, Me.col_ArtikalGrupa, Me.col_ArtikalMarka, Me.col_ArtikalRang})
        Me.GVArtikal.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVArtikal.GridControl = Me.GCArtikal
        Me.GVArtikal.Name = "GVArtikal"
        Me.GVArtikal.OptionsFilter.AllowFilterEditor = False
        Me.GVArtikal.OptionsMenu.EnableFooterMenu = False
        Me.GVArtikal.OptionsNavigation.UseTabKey = False
        Me.GVArtikal.OptionsView.ShowAutoFilterRow = True
        Me.GVArtikal.OptionsView.ShowGroupPanel = False
        Me.GVArtikal.OptionsView.ShowIndicator = False
        '
        'col_Artikal_Flag
        '
        Me.col_Artikal_Flag.Caption = "MyFlag"
        Me.col_Artikal_Flag.FieldName = "MyFlag"
        Me.col_Artikal_Flag.Name = "col_Artikal_Flag"
        Me.col_Artikal_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Artikal_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Artikal_Flag.OptionsColumn.FixedWidth = True
        Me.col_Artikal_Flag.OptionsColumn.ShowCaption = False
        Me.col_Artikal_Flag.Width = 40
        '
        'col_ArtikalID
        '
        Me.col_ArtikalID.FieldName = "ART_SIFRA"
        Me.col_ArtikalID.Name = "col_ArtikalID"
        Me.col_ArtikalID.OptionsColumn.AllowEdit = False
        Me.col_ArtikalID.OptionsColumn.AllowFocus = False
        Me.col_ArtikalID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalID.OptionsColumn.FixedWidth = True
        Me.col_ArtikalID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalID.Visible = True
        Me.col_ArtikalID.VisibleIndex = 0
        Me.col_ArtikalID.Width = 100
        '
        'col_ArtikalNaziv
        '
        Me.col_ArtikalNaziv.FieldName = "ART_NAZIV"
        Me.col_ArtikalNaziv.Name = "col_ArtikalNaziv"
        Me.col_ArtikalNaziv.OptionsColumn.AllowEdit = False
        Me.col_ArtikalNaziv.OptionsColumn.AllowFocus = False
        Me.col_ArtikalNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalNaziv.Visible = True
        Me.col_ArtikalNaziv.VisibleIndex = 1
        Me.col_ArtikalNaziv.Width = 227
        '
        'col_ArtikalProizvodjac
        '
        Me.col_ArtikalProizvodjac.FieldName = "Proizvodjac"
        Me.col_ArtikalProizvodjac.Name = "col_ArtikalProizvodjac"
        Me.col_ArtikalProizvodjac.OptionsColumn.AllowEdit = False
        Me.col_ArtikalProizvodjac.OptionsColumn.AllowFocus = False
        Me.col_ArtikalProizvodjac.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalProizvodjac.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalProizvodjac.Visible = True
        Me.col_ArtikalProizvodjac.VisibleIndex = 2
        Me.col_ArtikalProizvodjac.Width = 68
        '
        'col_ArtikalGrupa
        '
        Me.col_ArtikalGrupa.FieldName = "Grupa"
        Me.col_ArtikalGrupa.Name = "col_ArtikalGrupa"
        Me.col_ArtikalGrupa.OptionsColumn.AllowEdit = False
        Me.col_ArtikalGrupa.OptionsColumn.AllowFocus = False
        Me.col_ArtikalGrupa.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalGrupa.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalGrupa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalGrupa.Visible = True
        Me.col_ArtikalGrupa.VisibleIndex = 3
        Me.col_ArtikalGrupa.Width = 68
        '
        'col_ArtikalMarka
        '
        Me.col_ArtikalMarka.FieldName = "ART_MARKA"
        Me.col_ArtikalMarka.Name = "col_ArtikalMarka"
        Me.col_ArtikalMarka.OptionsColumn.AllowEdit = False
        Me.col_ArtikalMarka.OptionsColumn.AllowFocus = False
        Me.col_ArtikalMarka.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalMarka.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalMarka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalMarka.Visible = True
        Me.col_ArtikalMarka.VisibleIndex = 4
        Me.col_ArtikalMarka.Width = 68
        '
        'col_ArtikalRang
        '
        Me.col_ArtikalRang.FieldName = "ART_RANG"
        Me.col_ArtikalRang.Name = "col_ArtikalRang"
        Me.col_ArtikalRang.OptionsColumn.AllowEdit = False
        Me.col_ArtikalRang.OptionsColumn.AllowFocus = False
        Me.col_ArtikalRang.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalRang.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ArtikalRang.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ArtikalRang.Visible = True
        Me.col_ArtikalRang.VisibleIndex = 5
        Me.col_ArtikalRang.Width = 77
        '
        'lblTip
        '
        Me.lblTip.Appearance.BackColor = System.Drawing.Color.White
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTip.Appearance.Options.UseBackColor = True
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Appearance.Options.UseTextOptions = True
        Me.lblTip.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10)
        Me.lblTip.Size = New System.Drawing.Size(637, 78)
        Me.lblTip.TabIndex = 22
        Me.lblTip.Text = "lblTip"
        '
        'ceSVI
        '
        Me.ceSVI.Location = New System.Drawing.Point(10, 89)
        Me.ceSVI.Name = "ceSVI"
        Me.ceSVI.Properties.Caption = "ceSVI"
        Me.ceSVI.Size = New System.Drawing.Size(75, 20)
        Me.ceSVI.TabIndex = 23
        Me.ceSVI.Visible = False
        '
        'GCMarka
        '
        Me.GCMarka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCMarka.Location = New System.Drawing.Point(1000, 114)
        Me.GCMarka.MainView = Me.GVMarka
        Me.GCMarka.Name = "GCMarka"
        Me.GCMarka.Size = New System.Drawing.Size(610, 354)
        Me.GCMarka.TabIndex = 24
        Me.GCMarka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMarka})
        Me.GCMarka.Visible = False
        '
        'GVMarka
        '
        Me.GVMarka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMarka_Flag, Me.col_ART_MARKA})
        Me.GVMarka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMarka.GridControl = Me.GCMarka
        Me.GVMarka.Name = "GVMarka"
        Me.GVMarka.OptionsFilter.AllowFilterEditor = False
        Me.GVMarka.OptionsMenu.EnableFooterMenu = False
        Me.GVMarka.OptionsNavigation.UseTabKey = False
        Me.GVMarka.OptionsSelection.MultiSelect = True
        Me.GVMarka.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVMarka.OptionsView.ShowAutoFilterRow = True
        Me.GVMarka.OptionsView.ShowGroupPanel = False
        Me.GVMarka.OptionsView.ShowIndicator = False
        '
        'colMarka_Flag
        '
        Me.colMarka_Flag.Caption = "MyFlag"
        Me.colMarka_Flag.FieldName = "MyFlag"
        Me.colMarka_Flag.Name = "colMarka_Flag"
        Me.colMarka_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMarka_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMarka_Flag.OptionsColumn.FixedWidth = True
        Me.colMarka_Flag.OptionsColumn.ShowCaption = False
        Me.colMarka_Flag.Width = 40
        '
        'col_ART_MARKA
        '
        Me.col_ART_MARKA.FieldName = "ART_MARKA"
        Me.col_ART_MARKA.Name = "col_ART_MARKA"
        Me.col_ART_MARKA.OptionsColumn.AllowEdit = False
        Me.col_ART_MARKA.OptionsColumn.AllowFocus = False
        Me.col_ART_MARKA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_MARKA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_MARKA.Visible = True
        Me.col_ART_MARKA.VisibleIndex = 1
        '
        'GCRang
        '
        Me.GCRang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCRang.Location = New System.Drawing.Point(1000, 114)
        Me.GCRang.MainView = Me.GVRang
        Me.GCRang.Name = "GCRang"
        Me.GCRang.Size = New System.Drawing.Size(610, 354)
        Me.GCRang.TabIndex = 25
        Me.GCRang.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRang})
        Me.GCRang.Visible = False
        '
        'GVRang
        '
        Me.GVRang.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRang_Flag, Me.col_ART_RANG})
        Me.GVRang.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVRang.GridControl = Me.GCRang
        Me.GVRang.Name = "GVRang"
        Me.GVRang.OptionsFilter.AllowFilterEditor = False
        Me.GVRang.OptionsMenu.EnableFooterMenu = False
        Me.GVRang.OptionsNavigation.UseTabKey = False
        Me.GVRang.OptionsSelection.MultiSelect = True
        Me.GVRang.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVRang.OptionsView.ShowAutoFilterRow = True
        Me.GVRang.OptionsView.ShowGroupPanel = False
        Me.GVRang.OptionsView.ShowIndicator = False
        '
        'colRang_Flag
        '
        Me.colRang_Flag.Caption = "MyFlag"
        Me.colRang_Flag.FieldName = "MyFlag"
        Me.colRang_Flag.Name = "colRang_Flag"
        Me.colRang_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRang_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRang_Flag.OptionsColumn.FixedWidth = True
        Me.colRang_Flag.OptionsColumn.ShowCaption = False
        Me.colRang_Flag.Width = 40
        '
        'col_ART_RANG
        '
        Me.col_ART_RANG.FieldName = "ART_RANG"
        Me.col_ART_RANG.Name = "col_ART_RANG"
        Me.col_ART_RANG.OptionsColumn.AllowEdit = False
        Me.col_ART_RANG.OptionsColumn.AllowFocus = False
        Me.col_ART_RANG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_RANG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_RANG.Visible = True
        Me.col_ART_RANG.VisibleIndex = 1
        '
        'GCSkladiste
        '
        Me.GCSkladiste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCSkladiste.Location = New System.Drawing.Point(1000, 114)
        Me.GCSkladiste.MainView = Me.GVSkladiste
        Me.GCSkladiste.Name = "GCSkladiste"
        Me.GCSkladiste.Size = New System.Drawing.Size(610, 354)
        Me.GCSkladiste.TabIndex = 26
        Me.GCSkladiste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladiste})
        Me.GCSkladiste.Visible = False
        '
        'GVSkladiste
        '
        Me.GVSkladiste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSkladiste_Flag, Me.col_SKL_ID, Me.col_SKL_NAZIV})
        Me.GVSkladiste.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSkladiste.GridControl = Me.GCSkladiste
        Me.GVSkladiste.Name = "GVSkladiste"
        Me.GVSkladiste.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladiste.OptionsMenu.EnableFooterMenu = False
        Me.GVSkladiste.OptionsNavigation.UseTabKey = False
        Me.GVSkladiste.OptionsSelection.MultiSelect = True
        Me.GVSkladiste.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVSkladiste.OptionsView.ShowAutoFilterRow = True
        Me.GVSkladiste.OptionsView.ShowGroupPanel = False
        Me.GVSkladiste.OptionsView.ShowIndicator = False
        '
        'colSkladiste_Flag
        '
        Me.colSkladiste_Flag.Caption = "MyFlag"
        Me.colSkladiste_Flag.FieldName = "MyFlag"
        Me.colSkladiste_Flag.Name = "colSkladiste_Flag"
        Me.colSkladiste_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSkladiste_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSkladiste_Flag.OptionsColumn.FixedWidth = True
        Me.colSkladiste_Flag.OptionsColumn.ShowCaption = False
        Me.colSkladiste_Flag.Width = 40
        '
        'col_SKL_ID
        '
        Me.col_SKL_ID.FieldName = "SKL_ID"
        Me.col_SKL_ID.Name = "col_SKL_ID"
        Me.col_SKL_ID.OptionsColumn.AllowEdit = False
        Me.col_SKL_ID.OptionsColumn.AllowFocus = False
        Me.col_SKL_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_SKL_ID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_SKL_ID.OptionsColumn.FixedWidth = True
        Me.col_SKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_SKL_ID.Visible = True
        Me.col_SKL_ID.VisibleIndex = 1
        Me.col_SKL_ID.Width = 100
        '
        'col_SKL_NAZIV
        '
        Me.col_SKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.col_SKL_NAZIV.Name = "col_SKL_NAZIV"
        Me.col_SKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_SKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_SKL_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_SKL_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_SKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_SKL_NAZIV.Visible = True
        Me.col_SKL_NAZIV.VisibleIndex = 2
        Me.col_SKL_NAZIV.Width = 508
        '
        'PolitikeWizardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 518)
        Me.Controls.Add(Me.GCRang)
        Me.Controls.Add(Me.GCMarka)
        Me.Controls.Add(Me.ceSVI)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GCProizvodjaci)
        Me.Controls.Add(Me.GCPartneri)
        Me.Controls.Add(Me.GCTipPartnera)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.GCArtikal)
        Me.Controls.Add(Me.GCSkladiste)
        Me.Controls.Add(Me.GPWelcome)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PolitikeWizardForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PolitikeWizardForm"
        CType(Me.GPWelcome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPWelcome.ResumeLayout(False)
        Me.GPWelcome.PerformLayout()
        CType(Me.chkSuperPolje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVrijediDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVrijediOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPrioritet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediDO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediDO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediOD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVrijediOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePRO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCTipPartnera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVTipPartnera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCArtikal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVArtikal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSVI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSkladiste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSkladiste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GPWelcome As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrioritet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPrioritet As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblVrijediDO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVrijediOD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deVrijediDO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deVrijediOD As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cePRO As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPRO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCTipPartnera As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVTipPartnera As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTipPartnera_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_PartnerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_PartnerNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents GWProizvodjaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ProizvodjacID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ProizvodjacNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_GrupaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_KategorijaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCArtikal As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVArtikal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ArtikalID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ArtikalNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipPartnera_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Partner_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Proizvodjac_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Grupa_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Artikal_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_GrupaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_PartnerTip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTipPolitike As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTip As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents col_ArtikalProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ArtikalGrupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceSVI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCMarka As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMarka As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMarka_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCRang As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRang As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRang_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSkladiste As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSkladiste As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSkladiste_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ArtikalMarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ArtikalRang As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents teVrijediDo As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents teVrijediOd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents chkSuperPolje As DevExpress.XtraEditors.CheckEdit
End Class
