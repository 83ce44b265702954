Partial Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtTrosakPOREZ.Location = New System.Drawing.Point(431, 244)
        Me.txtTrosakPOREZ.Name = "txtTrosakPOREZ"
        Me.txtTrosakPOREZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakPOREZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakPOREZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakPOREZ.Properties.MaxLength = 10
        Me.txtTrosakPOREZ.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakPOREZ.TabIndex = 26
        Me.txtTrosakPOREZ.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaPOREZ
        '
        Me.txtObavezaPOREZ.EditValue = ""
        Me.txtObavezaPOREZ.EnterMoveNextControl = True
        Me.txtObavezaPOREZ.Location = New System.Drawing.Point(142, 244)
        Me.txtObavezaPOREZ.Name = "txtObavezaPOREZ"
        Me.txtObavezaPOREZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaPOREZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaPOREZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaPOREZ.Properties.MaxLength = 10
        Me.txtObavezaPOREZ.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaPOREZ.TabIndex = 25
        Me.txtObavezaPOREZ.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakNEZF
        '
        Me.txtTrosakNEZF.EditValue = ""
        Me.txtTrosakNEZF.EnterMoveNextControl = True
        Me.txtTrosakNEZF.Location = New System.Drawing.Point(284, 174)
        Me.txtTrosakNEZF.Name = "txtTrosakNEZF"
        Me.txtTrosakNEZF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNEZF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNEZF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNEZF.Properties.MaxLength = 10
        Me.txtTrosakNEZF.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNEZF.TabIndex = 19
        Me.txtTrosakNEZF.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaNEZ
        '
        Me.txtObavezaNEZ.EditValue = ""
        Me.txtObavezaNEZ.EnterMoveNextControl = True
        Me.txtObavezaNEZ.Location = New System.Drawing.Point(142, 174)
        Me.txtObavezaNEZ.Name = "txtObavezaNEZ"
        Me.txtObavezaNEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNEZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaNEZ.Properties.MaxLength = 10
        Me.txtObavezaNEZ.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNEZ.TabIndex = 18
        Me.txtObavezaNEZ.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakZDRF
        '
        Me.txtTrosakZDRF.EditValue = ""
        Me.txtTrosakZDRF.EnterMoveNextControl = True
        Me.txtTrosakZDRF.Location = New System.Drawing.Point(284, 139)
        Me.txtTrosakZDRF.Name = "txtTrosakZDRF"
        Me.txtTrosakZDRF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakZDRF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakZDRF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakZDRF.Properties.MaxLength = 10
        Me.txtTrosakZDRF.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakZDRF.TabIndex = 15
        Me.txtTrosakZDRF.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaZDR
        '
        Me.txtObavezaZDR.EditValue = ""
        Me.txtObavezaZDR.EnterMoveNextControl = True
        Me.txtObavezaZDR.Location = New System.Drawing.Point(142, 139)
        Me.txtObavezaZDR.Name = "txtObavezaZDR"
        Me.txtObavezaZDR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaZDR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaZDR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaZDR.Properties.MaxLength = 10
        Me.txtObavezaZDR.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaZDR.TabIndex = 14
        Me.txtObavezaZDR.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakPIOF
        '
        Me.txtTrosakPIOF.EditValue = ""
        Me.txtTrosakPIOF.EnterMoveNextControl = True
        Me.txtTrosakPIOF.Location = New System.Drawing.Point(284, 104)
        Me.txtTrosakPIOF.Name = "txtTrosakPIOF"
        Me.txtTrosakPIOF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakPIOF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakPIOF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakPIOF.Properties.MaxLength = 10
        Me.txtTrosakPIOF.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakPIOF.TabIndex = 11
        Me.txtTrosakPIOF.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaPIO
        '
        Me.txtObavezaPIO.EditValue = ""
        Me.txtObavezaPIO.EnterMoveNextControl = True
        Me.txtObavezaPIO.Location = New System.Drawing.Point(142, 104)
        Me.txtObavezaPIO.Name = "txtObavezaPIO"
        Me.txtObavezaPIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaPIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaPIO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaPIO.Properties.MaxLength = 10
        Me.txtObavezaPIO.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaPIO.TabIndex = 10
        Me.txtObavezaPIO.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaOBUST
        '
        Me.txtObavezaOBUST.EditValue = ""
        Me.txtObavezaOBUST.EnterMoveNextControl = True
        Me.txtObavezaOBUST.Location = New System.Drawing.Point(142, 423)
        Me.txtObavezaOBUST.Name = "txtObavezaOBUST"
        Me.txtObavezaOBUST.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaOBUST.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaOBUST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaOBUST.Properties.MaxLength = 10
        Me.txtObavezaOBUST.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaOBUST.TabIndex = 41
        Me.txtObavezaOBUST.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakNETO
        '
        Me.txtTrosakNETO.EditValue = ""
        Me.txtTrosakNETO.EnterMoveNextControl = True
        Me.txtTrosakNETO.Location = New System.Drawing.Point(284, 69)
        Me.txtTrosakNETO.Name = "txtTrosakNETO"
        Me.txtTrosakNETO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNETO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNETO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNETO.Properties.MaxLength = 10
        Me.txtTrosakNETO.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNETO.TabIndex = 8
        Me.txtTrosakNETO.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaNETO
        '
        Me.txtObavezaNETO.EditValue = ""
        Me.txtObavezaNETO.EnterMoveNextControl = True
        Me.txtObavezaNETO.Location = New System.Drawing.Point(142, 69)
        Me.txtObavezaNETO.Name = "txtObavezaNETO"
        Me.txtObavezaNETO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNETO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNETO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaNETO.Properties.MaxLength = 10
        Me.txtObavezaNETO.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNETO.TabIndex = 7
        Me.txtObavezaNETO.ToolTipController = Me.ToolTipController1
        '
        'lblNakVODAST
        '
        Me.lblNakVODAST.Location = New System.Drawing.Point(18, 317)
        Me.lblNakVODAST.Name = "lblNakVODAST"
        Me.lblNakVODAST.Size = New System.Drawing.Size(73, 13)
        Me.lblNakVODAST.TabIndex = 30
        Me.lblNakVODAST.Text = "Naknada voda:"
        '
        'lblNakNEPST
        '
        Me.lblNakNEPST.Location = New System.Drawing.Point(18, 282)
        Me.lblNakNEPST.Name = "lblNakNEPST"
        Me.lblNakNEPST.Size = New System.Drawing.Size(97, 13)
        Me.lblNakNEPST.TabIndex = 27
        Me.lblNakNEPST.Text = "Naknada nepogode:"
        '
        'lblPOREZST
        '
        Me.lblPOREZST.Location = New System.Drawing.Point(18, 247)
        Me.lblPOREZST.Name = "lblPOREZST"
        Me.lblPOREZST.Size = New System.Drawing.Size(31, 13)
        Me.lblPOREZST.TabIndex = 24
        Me.lblPOREZST.Text = "Porez:"
        '
        'lblNEZST
        '
        Me.lblNEZST.Location = New System.Drawing.Point(18, 178)
        Me.lblNEZST.Name = "lblNEZST"
        Me.lblNEZST.Size = New System.Drawing.Size(74, 13)
        Me.lblNEZST.TabIndex = 17
        Me.lblNEZST.Text = "Nezaposlenost:"
        '
        'lblZdrST
        '
        Me.lblZdrST.Location = New System.Drawing.Point(18, 142)
        Me.lblZdrST.Name = "lblZdrST"
        Me.lblZdrST.Size = New System.Drawing.Size(53, 13)
        Me.lblZdrST.TabIndex = 13
        Me.lblZdrST.Text = "Zdravstvo:"
        '
        'lblPIOST
        '
        Me.lblPIOST.Location = New System.Drawing.Point(18, 107)
        Me.lblPIOST.Name = "lblPIOST"
        Me.lblPIOST.Size = New System.Drawing.Size(22, 13)
        Me.lblPIOST.TabIndex = 9
        Me.lblPIOST.Text = "PIO:"
        '
        'lblObustaveST
        '
        Me.lblObustaveST.Location = New System.Drawing.Point(18, 426)
        Me.lblObustaveST.Name = "lblObustaveST"
        Me.lblObustaveST.Size = New System.Drawing.Size(51, 13)
        Me.lblObustaveST.TabIndex = 39
        Me.lblObustaveST.Text = "Obustave:"
        '
        'lblTrosakFirma
        '
        Me.lblTrosakFirma.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTrosakFirma.Appearance.Options.UseFont = True
        Me.lblTrosakFirma.Location = New System.Drawing.Point(294, 46)
        Me.lblTrosakFirma.Name = "lblTrosakFirma"
        Me.lblTrosakFirma.Size = New System.Drawing.Size(84, 13)
        Me.lblTrosakFirma.TabIndex = 4
        Me.lblTrosakFirma.Text = "lblTrosakFirma"
        '
        'lblObaveza
        '
        Me.lblObaveza.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObaveza.Appearance.Options.UseFont = True
        Me.lblObaveza.Location = New System.Drawing.Point(162, 46)
        Me.lblObaveza.Name = "lblObaveza"
        Me.lblObaveza.Size = New System.Drawing.Size(49, 13)
        Me.lblObaveza.TabIndex = 3
        Me.lblObaveza.Text = "Obaveza"
        '
        'lblNazivobaveze
        '
        Me.lblNazivobaveze.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivobaveze.Appearance.Options.UseFont = True
        Me.lblNazivobaveze.Location = New System.Drawing.Point(15, 46)
        Me.lblNazivobaveze.Name = "lblNazivobaveze"
        Me.lblNazivobaveze.Size = New System.Drawing.Size(81, 13)
        Me.lblNazivobaveze.TabIndex = 2
        Me.lblNazivobaveze.Text = "Naziv obaveze"
        '
        'lblDefkonta
        '
        Me.lblDefkonta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDefkonta.Appearance.Options.UseFont = True
        Me.lblDefkonta.Location = New System.Drawing.Point(9, 9)
        Me.lblDefkonta.Name = "lblDefkonta"
        Me.lblDefkonta.Size = New System.Drawing.Size(291, 13)
        Me.lblDefkonta.TabIndex = 0
        Me.lblDefkonta.Text = "Definiranje konta za formiranje Finansijskog naloga"
        '
        'lblNetoST
        '
        Me.lblNetoST.Location = New System.Drawing.Point(18, 72)
        Me.lblNetoST.Name = "lblNetoST"
        Me.lblNetoST.Size = New System.Drawing.Size(27, 13)
        Me.lblNetoST.TabIndex = 6
        Me.lblNetoST.Text = "Neto:"
        '
        'chkPoRadiku
        '
        Me.chkPoRadiku.Location = New System.Drawing.Point(278, 479)
        Me.chkPoRadiku.Name = "chkPoRadiku"
        Me.chkPoRadiku.Properties.Caption = "chkPoRadiku"
        Me.chkPoRadiku.Size = New System.Drawing.Size(212, 20)
        Me.chkPoRadiku.TabIndex = 44
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Location = New System.Drawing.Point(496, 491)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(92, 35)
        Me.btnKreiraj.TabIndex = 35
        Me.btnKreiraj.Text = "Kreiraj"
        '
        'btnDodajZaposlene
        '
        Me.btnDodajZaposlene.Location = New System.Drawing.Point(339, 297)
        Me.btnDodajZaposlene.Name = "btnDodajZaposlene"
        Me.btnDodajZaposlene.Size = New System.Drawing.Size(93, 22)
        Me.btnDodajZaposlene.TabIndex = 118
        Me.btnDodajZaposlene.Text = "Dodaj"
        '
        'gcDodajRadnike
        '
        Me.gcDodajRadnike.Location = New System.Drawing.Point(5, 24)
        Me.gcDodajRadnike.MainView = Me.gvDodajRadnike
        Me.gcDodajRadnike.Name = "gcDodajRadnike"
        Me.gcDodajRadnike.Size = New System.Drawing.Size(427, 267)
        Me.gcDodajRadnike.TabIndex = 18
        Me.gcDodajRadnike.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDodajRadnike})
        '
        'gvDodajRadnike
        '
        Me.gvDodajRadnike.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA_Vratiti, Me.colP_NAZIV_Vratiti, Me.colP_OBRJED_Vrati})
        Me.gvDodajRadnike.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvDodajRadnike.GridControl = Me.gcDodajRadnike
        Me.gvDodajRadnike.Name = "gvDodajRadnike"
        Me.gvDodajRadnike.OptionsLayout.StoreAllOptions = True
        Me.gvDodajRadnike.OptionsLayout.StoreAppearance = True
        Me.gvDodajRadnike.OptionsNavigation.UseTabKey = False
        Me.gvDodajRadnike.OptionsView.ShowAutoFilterRow = True
        Me.gvDodajRadnike.OptionsView.ShowGroupPanel = False
        Me.gvDodajRadnike.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA_Vratiti
        '
        Me.colP_SIFRA_Vratiti.FieldName = "P_SIFRA"
        Me.colP_SIFRA_Vratiti.Name = "colP_SIFRA_Vratiti"
        Me.colP_SIFRA_Vratiti.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA_Vratiti.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA_Vratiti.Visible = True
        Me.colP_SIFRA_Vratiti.VisibleIndex = 0
        '
        'colP_NAZIV_Vratiti
        '
        Me.colP_NAZIV_Vratiti.FieldName = "P_NAZIV"
        Me.colP_NAZIV_Vratiti.Name = "colP_NAZIV_Vratiti"
        Me.colP_NAZIV_Vratiti.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV_Vratiti.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV_Vratiti.Visible = True
        Me.colP_NAZIV_Vratiti.VisibleIndex = 1
        Me.colP_NAZIV_Vratiti.Width = 325
        '
        'colP_OBRJED_Vrati
        '
        Me.colP_OBRJED_Vrati.Caption = "obrjed"
        Me.colP_OBRJED_Vrati.FieldName = "P_OBRJED"
        Me.colP_OBRJED_Vrati.Name = "colP_OBRJED_Vrati"
        Me.colP_OBRJED_Vrati.OptionsColumn.AllowEdit = False
        Me.colP_OBRJED_Vrati.OptionsColumn.AllowFocus = False
        Me.colP_OBRJED_Vrati.Visible = True
        Me.colP_OBRJED_Vrati.VisibleIndex = 2
        '
        'GCDodavanjeRadnika
        '
        Me.GCDodavanjeRadnika.Controls.Add(Me.btnOtkaziDodavanjeRadnika)
        Me.GCDodavanjeRadnika.Controls.Add(Me.btnDodajZaposlene)
        Me.GCDodavanjeRadnika.Controls.Add(Me.gcDodajRadnike)
        Me.GCDodavanjeRadnika.Location = New System.Drawing.Point(831, 286)
        Me.GCDodavanjeRadnika.Name = "GCDodavanjeRadnika"
        Me.GCDodavanjeRadnika.Size = New System.Drawing.Size(437, 327)
        Me.GCDodavanjeRadnika.TabIndex = 8
        Me.GCDodavanjeRadnika.Text = "GCDodavanjeRadnika"
        Me.GCDodavanjeRadnika.Visible = False
        '
        'btnOtkaziDodavanjeRadnika
        '
        Me.btnOtkaziDodavanjeRadnika.Location = New System.Drawing.Point(5, 297)
        Me.btnOtkaziDodavanjeRadnika.Name = "btnOtkaziDodavanjeRadnika"
        Me.btnOtkaziDodavanjeRadnika.Size = New System.Drawing.Size(93, 22)
        Me.btnOtkaziDodavanjeRadnika.TabIndex = 119
        Me.btnOtkaziDodavanjeRadnika.Text = "otkazi"
        '
        'GroupControlFinNalog
        '
        Me.GroupControlFinNalog.Controls.Add(Me.chkPoRadiku)
        Me.GroupControlFinNalog.Controls.Add(Me.lblDatumNaloga)
        Me.GroupControlFinNalog.Controls.Add(Me.deDatumNaloga)
        Me.GroupControlFinNalog.Controls.Add(Me.btnOtkaziFinNalog)
        Me.GroupControlFinNalog.Controls.Add(Me.pcKnjizenje)
        Me.GroupControlFinNalog.Controls.Add(Me.btnKreiraj)
        Me.GroupControlFinNalog.Location = New System.Drawing.Point(700, 20)
        Me.GroupControlFinNalog.Name = "GroupControlFinNalog"
        Me.GroupControlFinNalog.Size = New System.Drawing.Size(593, 540)
        Me.GroupControlFinNalog.TabIndex = 13
        Me.GroupControlFinNalog.Text = "GroupControlFinNalog"
        Me.GroupControlFinNalog.Visible = False
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.Options.UseFont = True
        Me.lblDatumNaloga.Appearance.Options.UseTextOptions = True
        Me.lblDatumNaloga.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatumNaloga.Location = New System.Drawing.Point(155, 505)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(117, 20)
        Me.lblDatumNaloga.TabIndex = 121
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(278, 506)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 122
        Me.deDatumNaloga.Tag = "lblDatumDok"
        '
        'btnOtkaziFinNalog
        '
        Me.btnOtkaziFinNalog.Location = New System.Drawing.Point(6, 491)
        Me.btnOtkaziFinNalog.Name = "btnOtkaziFinNalog"
        Me.btnOtkaziFinNalog.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziFinNalog.TabIndex = 36
        Me.btnOtkaziFinNalog.Text = "otkazI"
        '
        'GroupControlNaknade
        '
        Me.GroupControlNaknade.Controls.Add(Me.LookUpObrJed)
        Me.GroupControlNaknade.Controls.Add(Me.rgNaknadeVrste)
        Me.GroupControlNaknade.Controls.Add(Me.lblTIPNaknade)
        Me.GroupControlNaknade.Controls.Add(Me.btnSnimiNaknade)
        Me.GroupControlNaknade.Controls.Add(Me.btnOtkaziNaknade)
        Me.GroupControlNaknade.Controls.Add(Me.ceIznosNaknade)
        Me.GroupControlNaknade.Controls.Add(Me.lblIznosNaknade)
        Me.GroupControlNaknade.Controls.Add(Me.LookUpNaknade)
        Me.GroupControlNaknade.Location = New System.Drawing.Point(338, 480)
        Me.GroupControlNaknade.Name = "GroupControlNaknade"
        Me.GroupControlNaknade.Size = New System.Drawing.Size(330, 292)
        Me.GroupControlNaknade.TabIndex = 18
        Me.GroupControlNaknade.Text = "GroupControlNaknade"
        Me.GroupControlNaknade.Visible = False
        '
        'LookUpObrJed
        '
        Me.LookUpObrJed.EnterMoveNextControl = True
        Me.LookUpObrJed.Location = New System.Drawing.Point(18, 87)
        Me.LookUpObrJed.Name = "LookUpObrJed"
        Me.LookUpObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpObrJed.Properties.DropDownRows = 10
        Me.LookUpObrJed.Properties.ImmediatePopup = True
        Me.LookUpObrJed.Properties.NullText = ""
        Me.LookUpObrJed.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpObrJed.Properties.ShowFooter = False
        Me.LookUpObrJed.Properties.ShowHeader = False
        Me.LookUpObrJed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpObrJed.Size = New System.Drawing.Size(294, 20)
        Me.LookUpObrJed.TabIndex = 6
        Me.LookUpObrJed.Visible = False
        '
        'rgNaknadeVrste
        '
        Me.rgNaknadeVrste.EditValue = CType(0, Short)
        Me.rgNaknadeVrste.Location = New System.Drawing.Point(18, 148)
        Me.rgNaknadeVrste.Name = "rgNaknadeVrste"
        Me.rgNaknadeVrste.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNaknadeVrste.Properties.Appearance.Options.UseBackColor = True
        Me.rgNaknadeVrste.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "fixno"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "dnevno"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "preth mjesec"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "definicija"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "evidencija"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "def sati")})
        Me.rgNaknadeVrste.Size = New System.Drawing.Size(294, 96)
        Me.rgNaknadeVrste.TabIndex = 5
        '
        'lblTIPNaknade
        '
        Me.lblTIPNaknade.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIPNaknade.Appearance.Options.UseFont = True
        Me.lblTIPNaknade.Location = New System.Drawing.Point(18, 32)
        Me.lblTIPNaknade.Name = "lblTIPNaknade"
        Me.lblTIPNaknade.Size = New System.Drawing.Size(81, 13)
        Me.lblTIPNaknade.TabIndex = 0
        Me.lblTIPNaknade.Text = "lblTIPNaknade"
        Me.lblTIPNaknade.Visible = False
        '
        'btnSnimiNaknade
        '
        Me.btnSnimiNaknade.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiNaknade.Location = New System.Drawing.Point(233, 252)
        Me.btnSnimiNaknade.Name = "btnSnimiNaknade"
        Me.btnSnimiNaknade.Size = New System.Drawing.Size(92, 35)
        Me.btnSnimiNaknade.TabIndex = 3
        Me.btnSnimiNaknade.Text = "snimi"
        '
        'btnOtkaziNaknade
        '
        Me.btnOtkaziNaknade.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziNaknade.Location = New System.Drawing.Point(5, 252)
        Me.btnOtkaziNaknade.Name = "btnOtkaziNaknade"
        Me.btnOtkaziNaknade.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziNaknade.TabIndex = 4
        Me.btnOtkaziNaknade.Text = "otkazI"
        '
        'ceIznosNaknade
        '
        Me.ceIznosNaknade.EnterMoveNextControl = True
        Me.ceIznosNaknade.Location = New System.Drawing.Point(161, 121)
        Me.ceIznosNaknade.Name = "ceIznosNaknade"
        Me.ceIznosNaknade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosNaknade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosNaknade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosNaknade.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosNaknade.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosNaknade.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosNaknade.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosNaknade.Properties.Mask.EditMask = "n2"
        Me.ceIznosNaknade.Size = New System.Drawing.Size(151, 20)
        Me.ceIznosNaknade.TabIndex = 2
        '
        'lblIznosNaknade
        '
        Me.lblIznosNaknade.Location = New System.Drawing.Point(18, 124)
        Me.lblIznosNaknade.Name = "lblIznosNaknade"
        Me.lblIznosNaknade.Size = New System.Drawing.Size(78, 13)
        Me.lblIznosNaknade.TabIndex = 1
        Me.lblIznosNaknade.Text = "lblIznosNaknade"
        '
        'LookUpNaknade
        '
        Me.LookUpNaknade.EnterMoveNextControl = True
        Me.LookUpNaknade.Location = New System.Drawing.Point(18, 55)
        Me.LookUpNaknade.Name = "LookUpNaknade"
        Me.LookUpNaknade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpNaknade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpNaknade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpNaknade.Properties.DropDownRows = 10
        Me.LookUpNaknade.Properties.ImmediatePopup = True
        Me.LookUpNaknade.Properties.NullText = ""
        Me.LookUpNaknade.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpNaknade.Properties.ShowFooter = False
        Me.LookUpNaknade.Properties.ShowHeader = False
        Me.LookUpNaknade.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpNaknade.Size = New System.Drawing.Size(294, 20)
        Me.LookUpNaknade.TabIndex = 0
        '
        'GroupControlDatumIsplate
        '
        Me.GroupControlDatumIsplate.Controls.Add(Me.deDatumIsplate)
        Me.GroupControlDatumIsplate.Controls.Add(Me.btnSnimiDatumIsplate)
        Me.GroupControlDatumIsplate.Controls.Add(Me.btnOtkaziDatumIspate)
        Me.GroupControlDatumIsplate.Controls.Add(Me.lblDatumIsplate)
        Me.GroupControlDatumIsplate.Location = New System.Drawing.Point(720, 488)
        Me.GroupControlDatumIsplate.Name = "GroupControlDatumIsplate"
        Me.GroupControlDatumIsplate.Size = New System.Drawing.Size(358, 160)
        Me.GroupControlDatumIsplate.TabIndex = 19
        Me.GroupControlDatumIsplate.Text = "GroupControlDatumIsplate"
        Me.GroupControlDatumIsplate.Visible = False
        '
        'deDatumIsplate
        '
        Me.deDatumIsplate.EditValue = Nothing
        Me.deDatumIsplate.EnterMoveNextControl = True
        Me.deDatumIsplate.Location = New System.Drawing.Point(137, 56)
        Me.deDatumIsplate.Name = "deDatumIsplate"
        Me.deDatumIsplate.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumIsplate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumIsplate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumIsplate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumIsplate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumIsplate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumIsplate.Properties.Mask.EditMask = ""
        Me.deDatumIsplate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumIsplate.Size = New System.Drawing.Size(127, 20)
        Me.deDatumIsplate.TabIndex = 1
        '
        'btnSnimiDatumIsplate
        '
        Me.btnSnimiDatumIsplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiDatumIsplate.Location = New System.Drawing.Point(261, 120)
        Me.btnSnimiDatumIsplate.Name = "btnSnimiDatumIsplate"
        Me.btnSnimiDatumIsplate.Size = New System.Drawing.Size(92, 35)
        Me.btnSnimiDatumIsplate.TabIndex = 2
        Me.btnSnimiDatumIsplate.Text = "snimilovic"
        '
        'btnOtkaziDatumIspate
        '
        Me.btnOtkaziDatumIspate.Location = New System.Drawing.Point(5, 120)
        Me.btnOtkaziDatumIspate.Name = "btnOtkaziDatumIspate"
        Me.btnOtkaziDatumIspate.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziDatumIspate.TabIndex = 3
        Me.btnOtkaziDatumIspate.Text = "otkazI"
        '
        'lblDatumIsplate
        '
        Me.lblDatumIsplate.Location = New System.Drawing.Point(49, 59)
        Me.lblDatumIsplate.Name = "lblDatumIsplate"
        Me.lblDatumIsplate.Size = New System.Drawing.Size(74, 13)
        Me.lblDatumIsplate.TabIndex = 0
        Me.lblDatumIsplate.Text = "lblDatumIsplate"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "xml"
        Me.OpenFD.Filter = "XML Files (*.xml)|*.xml"
        Me.OpenFD.Title = "lorneTra EDI - Import"
        '
        'GroupControlImportXML
        '
        Me.GroupControlImportXML.Controls.Add(Me.rgIzborImportXML)
        Me.GroupControlImportXML.Controls.Add(Me.btnBrowseXML)
        Me.GroupControlImportXML.Controls.Add(Me.txtImportXML)
        Me.GroupControlImportXML.Controls.Add(Me.lblimportXML)
        Me.GroupControlImportXML.Controls.Add(Me.btnSnimiImportXML)
        Me.GroupControlImportXML.Controls.Add(Me.btnotkaziImportXML)
        Me.GroupControlImportXML.Location = New System.Drawing.Point(720, 29)
        Me.GroupControlImportXML.Name = "GroupControlImportXML"
        Me.GroupControlImportXML.Size = New System.Drawing.Size(330, 225)
        Me.GroupControlImportXML.TabIndex = 20
        Me.GroupControlImportXML.Text = "GroupControlImportXML"
        Me.GroupControlImportXML.Visible = False
        '
        'rgIzborImportXML
        '
        Me.rgIzborImportXML.EditValue = True
        Me.rgIzborImportXML.Location = New System.Drawing.Point(18, 94)
        Me.rgIzborImportXML.Name = "rgIzborImportXML"
        Me.rgIzborImportXML.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgIzborImportXML.Properties.Appearance.Options.UseBackColor = True
        Me.rgIzborImportXML.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgIzborImportXML.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "sa brisanjem"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "bez brisanja")})
        Me.rgIzborImportXML.Size = New System.Drawing.Size(302, 67)
        Me.rgIzborImportXML.TabIndex = 5
        '
        'btnBrowseXML
        '
        Me.btnBrowseXML.Location = New System.Drawing.Point(286, 50)
        Me.btnBrowseXML.Name = "btnBrowseXML"
        Me.btnBrowseXML.Size = New System.Drawing.Size(39, 21)
        Me.btnBrowseXML.TabIndex = 2
        Me.btnBrowseXML.Text = "..."
        '
        'txtImportXML
        '
        Me.txtImportXML.Location = New System.Drawing.Point(18, 51)
        Me.txtImportXML.Name = "txtImportXML"
        Me.txtImportXML.Size = New System.Drawing.Size(262, 20)
        Me.txtImportXML.TabIndex = 1
        '
        'lblimportXML
        '
        Me.lblimportXML.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblimportXML.Appearance.Options.UseFont = True
        Me.lblimportXML.Location = New System.Drawing.Point(18, 32)
        Me.lblimportXML.Name = "lblimportXML"
        Me.lblimportXML.Size = New System.Drawing.Size(69, 13)
        Me.lblimportXML.TabIndex = 0
        Me.lblimportXML.Text = "import xmla"
        '
        'btnSnimiImportXML
        '
        Me.btnSnimiImportXML.Location = New System.Drawing.Point(233, 185)
        Me.btnSnimiImportXML.Name = "btnSnimiImportXML"
        Me.btnSnimiImportXML.Size = New System.Drawing.Size(92, 35)
        Me.btnSnimiImportXML.TabIndex = 3
        Me.btnSnimiImportXML.Text = "snimi"
        '
        'btnotkaziImportXML
        '
        Me.btnotkaziImportXML.Location = New System.Drawing.Point(5, 185)
        Me.btnotkaziImportXML.Name = "btnotkaziImportXML"
        Me.btnotkaziImportXML.Size = New System.Drawing.Size(92, 35)
        Me.btnotkaziImportXML.TabIndex = 4
        Me.btnotkaziImportXML.Text = "otkazI"
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "xml"
        Me.SaveFD.FileName = "Export.xml"
        Me.SaveFD.Filter = "XML Files (*.xml)|*.xml"
        Me.SaveFD.Title = "lorneTra EDI - Export"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GroupControlOsnovice
        '
        Me.GroupControlOsnovice.Controls.Add(Me.rgOsnoviceVrste)
        Me.GroupControlOsnovice.Controls.Add(Me.btnSnimiOsnovice)
        Me.GroupControlOsnovice.Controls.Add(Me.btnOtkaziOsnovice)
        Me.GroupControlOsnovice.Controls.Add(Me.ceIznosOsnovice)
        Me.GroupControlOsnovice.Controls.Add(Me.lblOsnoviceIznos)
        Me.GroupControlOsnovice.Controls.Add(Me.lblOsnovice)
        Me.GroupControlOsnovice.Controls.Add(Me.LookUpOsnovice)
        Me.GroupControlOsnovice.Location = New System.Drawing.Point(400, 100)
        Me.GroupControlOsnovice.Name = "GroupControlOsnovice"
        Me.GroupControlOsnovice.Size = New System.Drawing.Size(312, 240)
        Me.GroupControlOsnovice.TabIndex = 23
        Me.GroupControlOsnovice.Text = "GroupControlOsnovice"
        Me.GroupControlOsnovice.Visible = False
        '
        'rgOsnoviceVrste
        '
        Me.rgOsnoviceVrste.EditValue = CType(0, Short)
        Me.rgOsnoviceVrste.Location = New System.Drawing.Point(25, 121)
        Me.rgOsnoviceVrste.Name = "rgOsnoviceVrste"
        Me.rgOsnoviceVrste.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgOsnoviceVrste.Properties.Appearance.Options.UseBackColor = True
        Me.rgOsnoviceVrste.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "na"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "iz")})
        Me.rgOsnoviceVrste.Size = New System.Drawing.Size(262, 59)
        Me.rgOsnoviceVrste.TabIndex = 7
        '
        'btnSnimiOsnovice
        '
        Me.btnSnimiOsnovice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiOsnovice.Location = New System.Drawing.Point(207, 193)
        Me.btnSnimiOsnovice.Name = "btnSnimiOsnovice"
        Me.btnSnimiOsnovice.Size = New System.Drawing.Size(92, 35)
        Me.btnSnimiOsnovice.TabIndex = 5
        Me.btnSnimiOsnovice.Text = "snimi"
        '
        'btnOtkaziOsnovice
        '
        Me.btnOtkaziOsnovice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziOsnovice.Location = New System.Drawing.Point(17, 193)
        Me.btnOtkaziOsnovice.Name = "btnOtkaziOsnovice"
        Me.btnOtkaziOsnovice.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziOsnovice.TabIndex = 6
        Me.btnOtkaziOsnovice.Text = "otkazI"
        '
        'ceIznosOsnovice
        '
        Me.ceIznosOsnovice.EnterMoveNextControl = True
        Me.ceIznosOsnovice.Location = New System.Drawing.Point(148, 86)
        Me.ceIznosOsnovice.Name = "ceIznosOsnovice"
        Me.ceIznosOsnovice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosOsnovice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosOsnovice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosOsnovice.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosOsnovice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosOsnovice.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosOsnovice.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosOsnovice.Properties.Mask.EditMask = "n2"
        Me.ceIznosOsnovice.Size = New System.Drawing.Size(151, 20)
        Me.ceIznosOsnovice.TabIndex = 4
        '
        'lblOsnoviceIznos
        '
        Me.lblOsnoviceIznos.Location = New System.Drawing.Point(17, 89)
        Me.lblOsnoviceIznos.Name = "lblOsnoviceIznos"
    End Sub

End Class
