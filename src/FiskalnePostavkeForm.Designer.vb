<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiskalnePostavkeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
            If fiskDT IsNot Nothing Then
                fiskDT.Dispose()
                fiskDT = Nothing
            End If
            If cPeldetix IsNot Nothing Then
                cPeldetix.Dispose()
                cPeldetix = Nothing
            End If
            If cNSC IsNot Nothing Then
                cNSC.Dispose()
                cNSC = Nothing
            End If
            If cERP IsNot Nothing Then
                cERP.Dispose()
                cERP = Nothing
            End If
            If cHCP IsNot Nothing Then
                cHCP.Dispose()
                cHCP = Nothing
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FiskalnePostavkeForm))
        Me.gcPrinteri = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeldetixModel = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblIOSA = New DevExpress.XtraEditors.LabelControl()
        Me.lblModel = New DevExpress.XtraEditors.LabelControl()
        Me.txtNSCIOSA = New DevExpress.XtraEditors.TextEdit()
        Me.rgPrinteri = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDnevni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPresjekStanja = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPeriodicni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnosNovca = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTest = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.dePeriodicniOd = New DevExpress.XtraEditors.DateEdit()
        Me.dePeriodicniDo = New DevExpress.XtraEditors.DateEdit()
        Me.gcPostavke = New DevExpress.XtraEditors.GroupControl()
        Me.btnBrowsePort = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIN = New DevExpress.XtraEditors.TextEdit()
        Me.lblPort = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowseServer = New DevExpress.XtraEditors.SimpleButton()
        Me.txtOUT = New DevExpress.XtraEditors.TextEdit()
        Me.lblServer = New DevExpress.XtraEditors.LabelControl()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.gcDuplikati = New DevExpress.XtraEditors.GroupControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.btnStampatiDuplikat = New DevExpress.XtraEditors.SimpleButton()
        Me.rgDuplikati = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcPrinteri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPrinteri.SuspendLayout()
        CType(Me.cboPeldetixModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNSCIOSA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPrinteri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodicniOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodicniOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodicniDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodicniDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPostavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPostavke.SuspendLayout()
        CType(Me.txtIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDuplikati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDuplikati.SuspendLayout()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgDuplikati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcPrinteri
        '
        Me.gcPrinteri.Controls.Add(Me.cboPeldetixModel)
        Me.gcPrinteri.Controls.Add(Me.lblIOSA)
        Me.gcPrinteri.Controls.Add(Me.lblModel)
        Me.gcPrinteri.Controls.Add(Me.txtNSCIOSA)
        Me.gcPrinteri.Controls.Add(Me.rgPrinteri)
        Me.gcPrinteri.Location = New System.Drawing.Point(12, 86)
        Me.gcPrinteri.Name = "gcPrinteri"
        Me.gcPrinteri.Size = New System.Drawing.Size(540, 284)
        Me.gcPrinteri.TabIndex = 0
        Me.gcPrinteri.TabStop = True
        Me.gcPrinteri.Text = "drajver"
        '
        'cboPeldetixModel
        '
        Me.cboPeldetixModel.Location = New System.Drawing.Point(206, 49)
        Me.cboPeldetixModel.Name = "cboPeldetixModel"
        Me.cboPeldetixModel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeldetixModel.Properties.DropDownRows = 3
        Me.cboPeldetixModel.Properties.Items.AddRange(New Object() {"F", "M", "MZ"})
        Me.cboPeldetixModel.Size = New System.Drawing.Size(173, 20)
        Me.cboPeldetixModel.TabIndex = 8
        '
        'lblIOSA
        '
        Me.lblIOSA.Location = New System.Drawing.Point(139, 78)
        Me.lblIOSA.Name = "lblIOSA"
        Me.lblIOSA.Size = New System.Drawing.Size(29, 13)
        Me.lblIOSA.TabIndex = 7
        Me.lblIOSA.Text = "IOSA:"
        '
        'lblModel
        '
        Me.lblModel.Location = New System.Drawing.Point(139, 52)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(61, 13)
        Me.lblModel.TabIndex = 6
        Me.lblModel.Text = "Model (F/M):"
        '
        'txtNSCIOSA
        '
        Me.txtNSCIOSA.Location = New System.Drawing.Point(206, 75)
        Me.txtNSCIOSA.Name = "txtNSCIOSA"
        Me.txtNSCIOSA.Size = New System.Drawing.Size(173, 20)
        Me.txtNSCIOSA.TabIndex = 4
        '
        'rgPrinteri
        '
        Me.rgPrinteri.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgPrinteri.EditValue = CType(-1, Short)
        Me.rgPrinteri.EnterMoveNextControl = True
        Me.rgPrinteri.Location = New System.Drawing.Point(2, 20)
        Me.rgPrinteri.Name = "rgPrinteri"
        Me.rgPrinteri.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPrinteri.Properties.Appearance.Options.UseBackColor = True
        Me.rgPrinteri.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgPrinteri.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "TRING.Fiscal.Driver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Peldetix Tremol"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "NSC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "ERP Consulting"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "FIS-Link (RS)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "F-Link (RS)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "Peldetix HCP"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "DOS Print (Brčko distrikt)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "Config (novi protokol)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Short), "RS (novi protokol)")})
        Me.rgPrinteri.Size = New System.Drawing.Size(166, 264)
        Me.rgPrinteri.TabIndex = 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(872, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(954, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 547)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnDnevni
        '
        Me.btnDnevni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDnevni.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDnevni.Location = New System.Drawing.Point(121, 547)
        Me.btnDnevni.Name = "btnDnevni"
        Me.btnDnevni.Size = New System.Drawing.Size(103, 32)
        Me.btnDnevni.TabIndex = 11
        Me.btnDnevni.Text = "Dnevni Izvještaj..."
        '
        'btnPresjekStanja
        '
        Me.btnPresjekStanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPresjekStanja.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPresjekStanja.Location = New System.Drawing.Point(230, 547)
        Me.btnPresjekStanja.Name = "btnPresjekStanja"
        Me.btnPresjekStanja.Size = New System.Drawing.Size(103, 32)
        Me.btnPresjekStanja.TabIndex = 10
        Me.btnPresjekStanja.Text = "Presjek Stanja"
        '
        'btnPeriodicni
        '
        Me.btnPeriodicni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPeriodicni.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPeriodicni.Location = New System.Drawing.Point(12, 509)
        Me.btnPeriodicni.Name = "btnPeriodicni"
        Me.btnPeriodicni.Size = New System.Drawing.Size(103, 32)
        Me.btnPeriodicni.TabIndex = 4
        Me.btnPeriodicni.Text = "Periodični izvještaj"
        '
        'btnUnosNovca
        '
        Me.btnUnosNovca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnosNovca.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUnosNovca.Location = New System.Drawing.Point(12, 471)
        Me.btnUnosNovca.Name = "btnUnosNovca"
        Me.btnUnosNovca.Size = New System.Drawing.Size(103, 32)
        Me.btnUnosNovca.TabIndex = 2
        Me.btnUnosNovca.Text = "Unos Novca"
        '
        'btnTest
        '
        Me.btnTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTest.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnTest.Location = New System.Drawing.Point(339, 547)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(103, 32)
        Me.btnTest.TabIndex = 9
        Me.btnTest.Text = "Test"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSnimi.Location = New System.Drawing.Point(833, 547)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimi.TabIndex = 8
        Me.btnSnimi.Text = "Snimi"
        '
        'dePeriodicniOd
        '
        Me.dePeriodicniOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dePeriodicniOd.EditValue = Nothing
        Me.dePeriodicniOd.EnterMoveNextControl = True
        Me.dePeriodicniOd.Location = New System.Drawing.Point(121, 515)
        Me.dePeriodicniOd.Name = "dePeriodicniOd"
        Me.dePeriodicniOd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dePeriodicniOd.Properties.Appearance.Options.UseFont = True
        Me.dePeriodicniOd.Properties.Appearance.Options.UseTextOptions = True
        Me.dePeriodicniOd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dePeriodicniOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.dePeriodicniOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dePeriodicniOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePeriodicniOd.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.dePeriodicniOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dePeriodicniOd.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dePeriodicniOd.Properties.Mask.BeepOnError = True
        Me.dePeriodicniOd.Properties.Mask.EditMask = "G"
        Me.dePeriodicniOd.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dePeriodicniOd.Size = New System.Drawing.Size(212, 20)
        Me.dePeriodicniOd.TabIndex = 5
        Me.dePeriodicniOd.Tag = "lblDatumDok"
        '
        'dePeriodicniDo
        '
        Me.dePeriodicniDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dePeriodicniDo.EditValue = Nothing
        Me.dePeriodicniDo.EnterMoveNextControl = True
        Me.dePeriodicniDo.Location = New System.Drawing.Point(339, 515)
        Me.dePeriodicniDo.Name = "dePeriodicniDo"
        Me.dePeriodicniDo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dePeriodicniDo.Properties.Appearance.Options.UseFont = True
        Me.dePeriodicniDo.Properties.Appearance.Options.UseTextOptions = True
        Me.dePeriodicniDo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dePeriodicniDo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.dePeriodicniDo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dePeriodicniDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePeriodicniDo.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.dePeriodicniDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dePeriodicniDo.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dePeriodicniDo.Properties.Mask.BeepOnError = True
        Me.dePeriodicniDo.Properties.Mask.EditMask = "G"
        Me.dePeriodicniDo.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dePeriodicniDo.Size = New System.Drawing.Size(211, 20)
        Me.dePeriodicniDo.TabIndex = 6
        Me.dePeriodicniDo.Tag = "lblDatumDok"
        '
        'gcPostavke
        '
        Me.gcPostavke.Controls.Add(Me.btnBrowsePort)
        Me.gcPostavke.Controls.Add(Me.txtIN)
        Me.gcPostavke.Controls.Add(Me.lblPort)
        Me.gcPostavke.Controls.Add(Me.btnBrowseServer)
        Me.gcPostavke.Controls.Add(Me.txtOUT)
        Me.gcPostavke.Controls.Add(Me.lblServer)
        Me.gcPostavke.Location = New System.Drawing.Point(14, 376)
        Me.gcPostavke.Name = "gcPostavke"
        Me.gcPostavke.Size = New System.Drawing.Size(538, 89)
        Me.gcPostavke.TabIndex = 1
        Me.gcPostavke.TabStop = True
        Me.gcPostavke.Text = "postavke"
        '
        'btnBrowsePort
        '
        Me.btnBrowsePort.Location = New System.Drawing.Point(500, 54)
        Me.btnBrowsePort.Name = "btnBrowsePort"
        Me.btnBrowsePort.Size = New System.Drawing.Size(28, 20)
        Me.btnBrowsePort.TabIndex = 5
        Me.btnBrowsePort.Text = "..."
        '
        'txtIN
        '
        Me.txtIN.EnterMoveNextControl = True
        Me.txtIN.Location = New System.Drawing.Point(98, 54)
        Me.txtIN.Name = "txtIN"
        Me.txtIN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIN.Size = New System.Drawing.Size(396, 20)
        Me.txtIN.TabIndex = 4
        '
        'lblPort
        '
        Me.lblPort.Location = New System.Drawing.Point(5, 57)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(20, 13)
        Me.lblPort.TabIndex = 3
        Me.lblPort.Text = "Port"
        '
        'btnBrowseServer
        '
        Me.btnBrowseServer.Location = New System.Drawing.Point(500, 28)
        Me.btnBrowseServer.Name = "btnBrowseServer"
        Me.btnBrowseServer.Size = New System.Drawing.Size(28, 20)
        Me.btnBrowseServer.TabIndex = 2
        Me.btnBrowseServer.Text = "..."
        '
        'txtOUT
        '
        Me.txtOUT.EnterMoveNextControl = True
        Me.txtOUT.Location = New System.Drawing.Point(98, 28)
        Me.txtOUT.Name = "txtOUT"
        Me.txtOUT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOUT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOUT.Size = New System.Drawing.Size(396, 20)
        Me.txtOUT.TabIndex = 1
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(5, 31)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(32, 13)
        Me.lblServer.TabIndex = 0
        Me.lblServer.Text = "Server"
        '
        'FBD
        '
        Me.FBD.SelectedPath = "C:\"
        Me.FBD.ShowNewFolderButton = False
        '
        'gcDuplikati
        '
        Me.gcDuplikati.Controls.Add(Me.txtBroj)
        Me.gcDuplikati.Controls.Add(Me.lblBroj)
        Me.gcDuplikati.Controls.Add(Me.btnStampatiDuplikat)
        Me.gcDuplikati.Controls.Add(Me.rgDuplikati)
        Me.gcDuplikati.Location = New System.Drawing.Point(583, 86)
        Me.gcDuplikati.Name = "gcDuplikati"
        Me.gcDuplikati.Size = New System.Drawing.Size(353, 292)
        Me.gcDuplikati.TabIndex = 7
        Me.gcDuplikati.TabStop = True
        Me.gcDuplikati.Text = "Duplikati"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(89, 123)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Size = New System.Drawing.Size(110, 20)
        Me.txtBroj.TabIndex = 4
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(32, 126)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(38, 13)
        Me.lblBroj.TabIndex = 1
        Me.lblBroj.Text = "Broj BF:"
        '
        'btnStampatiDuplikat
        '
        Me.btnStampatiDuplikat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStampatiDuplikat.Location = New System.Drawing.Point(89, 149)
        Me.btnStampatiDuplikat.Name = "btnStampatiDuplikat"
        Me.btnStampatiDuplikat.Size = New System.Drawing.Size(119, 32)
        Me.btnStampatiDuplikat.TabIndex = 3
        Me.btnStampatiDuplikat.Text = "Štampati duplikat"
        '
        'rgDuplikati
        '
        Me.rgDuplikati.EditValue = CType(2, Short)
        Me.rgDuplikati.Location = New System.Drawing.Point(0, 24)
        Me.rgDuplikati.Name = "rgDuplikati"
        Me.rgDuplikati.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDuplikati.Properties.Appearance.Options.UseBackColor = True
        Me.rgDuplikati.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDuplikati.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Fiskalni račun"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Dnevni izvještaj"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Reklamirani fiskalni račun")})
        Me.rgDuplikati.Size = New System.Drawing.Size(150, 93)
        Me.rgDuplikati.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(121, 478)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(309, 16)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Za unos novca prvo kliknite dugme 'Unos Novca'"
        '
        'FiskalnePostavkeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(948, 591)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.gcDuplikati)
        Me.Controls.Add(Me.gcPostavke)
        Me.Controls.Add(Me.dePeriodicniDo)
        Me.Controls.Add(Me.dePeriodicniOd)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnUnosNovca)
        Me.Controls.Add(Me.btnPeriodicni)
        Me.Controls.Add(Me.btnPresjekStanja)
        Me.Controls.Add(Me.btnDnevni)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.gcPrinteri)
        Me.Controls.Add(Me.lblTIP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(578, 400)
        Me.Name = "FiskalnePostavkeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FiskalnePostavkeForm"
        CType(Me.gcPrinteri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPrinteri.ResumeLayout(False)
        Me.gcPrinteri.PerformLayout()
        CType(Me.cboPeldetixModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNSCIOSA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPrinteri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodicniOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodicniOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodicniDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodicniDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPostavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPostavke.ResumeLayout(False)
        Me.gcPostavke.PerformLayout()
        CType(Me.txtIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOUT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDuplikati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDuplikati.ResumeLayout(False)
        Me.gcDuplikati.PerformLayout()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDuplikati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcPrinteri As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgPrinteri As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblIOSA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblModel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNSCIOSA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDnevni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPresjekStanja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPeriodicni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUnosNovca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dePeriodicniOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dePeriodicniDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcPostavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnBrowsePort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseServer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtOUT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblServer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cboPeldetixModel As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gcDuplikati As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgDuplikati As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnStampatiDuplikat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
