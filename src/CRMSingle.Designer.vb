<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMSingle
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMSingle))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GBOsnovno = New DevExpress.XtraEditors.GroupControl()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblSerBr = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblArtikal = New DevExpress.XtraEditors.LabelControl()
        Me.lbnArtikal = New DevExpress.XtraEditors.LabelControl()
        Me.txtArtikal = New DevExpress.XtraEditors.TextEdit()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrsta = New DevExpress.XtraEditors.LookUpEdit()
        Me.LV = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRADNOMJESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNacinPlacanja = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepIznosUplate = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GBOdgovor = New DevExpress.XtraEditors.GroupControl()
        Me.lblOdgovor = New DevExpress.XtraEditors.LabelControl()
        Me.txtOdgovor = New DevExpress.XtraEditors.MemoEdit()
        Me.GBBrowseDoc = New DevExpress.XtraEditors.GroupControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFileName = New DevExpress.XtraEditors.TextEdit()
        Me.lblDokument = New DevExpress.XtraEditors.LabelControl()
        Me.IL = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenDLG = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GBOsnovno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBOsnovno.SuspendLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArtikal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GBOdgovor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBOdgovor.SuspendLayout()
        CType(Me.txtOdgovor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GBBrowseDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBBrowseDoc.SuspendLayout()
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 119, 0)
        Me.lblTIP.Size = New System.Drawing.Size(685, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Novi" & _
    ". Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(613, 7)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(576, 518)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GBOsnovno
        '
        Me.GBOsnovno.Controls.Add(Me.lblNapomena)
        Me.GBOsnovno.Controls.Add(Me.txtNapomena)
        Me.GBOsnovno.Controls.Add(Me.lblStatus)
        Me.GBOsnovno.Controls.Add(Me.cboStatus)
        Me.GBOsnovno.Controls.Add(Me.lblUser)
        Me.GBOsnovno.Controls.Add(Me.txtUser)
        Me.GBOsnovno.Controls.Add(Me.lblDatum)
        Me.GBOsnovno.Controls.Add(Me.txtDatum)
        Me.GBOsnovno.Controls.Add(Me.lblSerBr)
        Me.GBOsnovno.Controls.Add(Me.txtSerBr)
        Me.GBOsnovno.Controls.Add(Me.lblArtikal)
        Me.GBOsnovno.Controls.Add(Me.lbnArtikal)
        Me.GBOsnovno.Controls.Add(Me.txtArtikal)
        Me.GBOsnovno.Controls.Add(Me.lbnPartner)
        Me.GBOsnovno.Controls.Add(Me.txtPartner)
        Me.GBOsnovno.Controls.Add(Me.lblPartner)
        Me.GBOsnovno.Controls.Add(Me.lblVrsta)
        Me.GBOsnovno.Controls.Add(Me.cboVrsta)
        Me.GBOsnovno.Location = New System.Drawing.Point(12, 86)
        Me.GBOsnovno.Name = "GBOsnovno"
        Me.GBOsnovno.Size = New System.Drawing.Size(665, 308)
        Me.GBOsnovno.TabIndex = 0
        Me.GBOsnovno.Text = "GBOsnovno"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(34, 221)
        Me.lblNapomena.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 26
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(141, 219)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(383, 73)
        Me.txtNapomena.TabIndex = 8
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(34, 196)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(41, 13)
        Me.lblStatus.TabIndex = 24
        Me.lblStatus.Text = "lblStatus"
        '
        'cboStatus
        '
        Me.cboStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboStatus.EnterMoveNextControl = True
        Me.cboStatus.Location = New System.Drawing.Point(141, 193)
        Me.cboStatus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboStatus.Properties.ShowFooter = False
        Me.cboStatus.Properties.ShowHeader = False
        Me.cboStatus.Size = New System.Drawing.Size(383, 20)
        Me.cboStatus.TabIndex = 7
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(34, 170)
        Me.lblUser.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(32, 13)
        Me.lblUser.TabIndex = 22
        Me.lblUser.Text = "lblUser"
        '
        'txtUser
        '
        Me.txtUser.EditValue = ""
        Me.txtUser.Enabled = False
        Me.txtUser.EnterMoveNextControl = True
        Me.txtUser.Location = New System.Drawing.Point(141, 167)
        Me.txtUser.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUser.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUser.Properties.MaxLength = 20
        Me.txtUser.Size = New System.Drawing.Size(125, 20)
        Me.txtUser.TabIndex = 6
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(34, 144)
        Me.lblDatum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 20
        Me.lblDatum.Text = "lblDatum"
        '
        'txtDatum
        '
        Me.txtDatum.EditValue = Nothing
        Me.txtDatum.EnterMoveNextControl = True
        Me.txtDatum.Location = New System.Drawing.Point(141, 141)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDatum.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDatum.Properties.Mask.EditMask = ""
        Me.txtDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtDatum.Properties.MaxLength = 13
        Me.txtDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.txtDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 46, 34, 0)
        Me.txtDatum.Size = New System.Drawing.Size(125, 20)
        Me.txtDatum.TabIndex = 5
        '
        'lblSerBr
        '
        Me.lblSerBr.Location = New System.Drawing.Point(34, 118)
        Me.lblSerBr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblSerBr.Name = "lblSerBr"
        Me.lblSerBr.Size = New System.Drawing.Size(36, 13)
        Me.lblSerBr.TabIndex = 18
        Me.lblSerBr.Text = "lblSerBr"
        '
        'txtSerBr
        '
        Me.txtSerBr.EditValue = ""
        Me.txtSerBr.EnterMoveNextControl = True
        Me.txtSerBr.Location = New System.Drawing.Point(141, 115)
        Me.txtSerBr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSerBr.Properties.MaxLength = 50
        Me.txtSerBr.Size = New System.Drawing.Size(383, 20)
        Me.txtSerBr.TabIndex = 4
        '
        'lblArtikal
        '
        Me.lblArtikal.Location = New System.Drawing.Point(34, 92)
        Me.lblArtikal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblArtikal.Name = "lblArtikal"
        Me.lblArtikal.Size = New System.Drawing.Size(40, 13)
        Me.lblArtikal.TabIndex = 16
        Me.lblArtikal.Text = "lblArtikal"
        '
        'lbnArtikal
        '
        Me.lbnArtikal.Location = New System.Drawing.Point(270, 92)
        Me.lbnArtikal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbnArtikal.Name = "lbnArtikal"
        Me.lbnArtikal.Size = New System.Drawing.Size(44, 13)
        Me.lbnArtikal.TabIndex = 15
        Me.lbnArtikal.Text = "lbnArtikal"
        '
        'txtArtikal
        '
        Me.txtArtikal.EditValue = ""
        Me.txtArtikal.EnterMoveNextControl = True
        Me.txtArtikal.Location = New System.Drawing.Point(141, 89)
        Me.txtArtikal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtArtikal.Name = "txtArtikal"
        Me.txtArtikal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtArtikal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtArtikal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArtikal.Properties.MaxLength = 13
        Me.txtArtikal.Size = New System.Drawing.Size(125, 20)
        Me.txtArtikal.TabIndex = 3
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(270, 66)
        Me.lbnPartner.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 13
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EditValue = ""
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(141, 63)
        Me.txtPartner.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(125, 20)
        Me.txtPartner.TabIndex = 2
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(34, 66)
        Me.lblPartner.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 11
        Me.lblPartner.Text = "lblPartner"
        '
        'lblVrsta
        '
        Me.lblVrsta.Location = New System.Drawing.Point(34, 40)
        Me.lblVrsta.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(35, 13)
        Me.lblVrsta.TabIndex = 10
        Me.lblVrsta.Text = "lblVrsta"
        '
        'cboVrsta
        '
        Me.cboVrsta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrsta.EnterMoveNextControl = True
        Me.cboVrsta.Location = New System.Drawing.Point(141, 37)
        Me.cboVrsta.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrsta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrsta.Properties.DropDownRows = 8
        Me.cboVrsta.Properties.NullText = ""
        Me.cboVrsta.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVrsta.Properties.ShowFooter = False
        Me.cboVrsta.Properties.ShowHeader = False
        Me.cboVrsta.Size = New System.Drawing.Size(383, 20)
        Me.cboVrsta.TabIndex = 1
        '
        'LV
        '
        Me.LV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LV.Location = New System.Drawing.Point(0, 0)
        Me.LV.MainView = Me.GV
        Me.LV.Name = "LV"
        Me.LV.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.LV.Size = New System.Drawing.Size(665, 112)
        Me.LV.TabIndex = 105
        Me.LV.TabStop = False
        Me.LV.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        Me.LV.Visible = False
        '
        'GV
        '
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRA, Me.colNaziv, Me.colRADNOMJESTO})
        Me.GV.GridControl = Me.LV
        Me.GV.Name = "GV"
        Me.GV.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GV.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GV.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GV.OptionsCustomization.AllowFilter = False
        Me.GV.OptionsCustomization.AllowGroup = False
        Me.GV.OptionsNavigation.AutoFocusNewRow = True
        Me.GV.OptionsNavigation.UseTabKey = False
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.OptionsView.ShowIndicator = False
        Me.GV.ViewCaption = "mehaga"
        '
        'colSIFRA
        '
        Me.colSIFRA.Caption = "sifra"
        Me.colSIFRA.FieldName = "P_SIFRA"
        Me.colSIFRA.Name = "colSIFRA"
        Me.colSIFRA.OptionsColumn.AllowEdit = False
        Me.colSIFRA.OptionsColumn.AllowFocus = False
        Me.colSIFRA.OptionsColumn.ShowInCustomizationForm = False
        Me.colSIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSIFRA.Visible = True
        Me.colSIFRA.VisibleIndex = 0
        Me.colSIFRA.Width = 111
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "naziv"
        Me.colNaziv.FieldName = "P_NAZIV"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 1
        Me.colNaziv.Width = 246
        '
        'colRADNOMJESTO
        '
        Me.colRADNOMJESTO.AppearanceCell.Options.UseTextOptions = True
        Me.colRADNOMJESTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRADNOMJESTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRADNOMJESTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRADNOMJESTO.Caption = "radno"
        Me.colRADNOMJESTO.FieldName = "P_RADNOMJESTO"
        Me.colRADNOMJESTO.Name = "colRADNOMJESTO"
        Me.colRADNOMJESTO.OptionsColumn.AllowEdit = False
        Me.colRADNOMJESTO.OptionsColumn.AllowFocus = False
        Me.colRADNOMJESTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRADNOMJESTO.Visible = True
        Me.colRADNOMJESTO.VisibleIndex = 2
        Me.colRADNOMJESTO.Width = 254
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'GBOdgovor
        '
        Me.GBOdgovor.Controls.Add(Me.lblOdgovor)
        Me.GBOdgovor.Controls.Add(Me.txtOdgovor)
        Me.GBOdgovor.Location = New System.Drawing.Point(12, 401)
        Me.GBOdgovor.Name = "GBOdgovor"
        Me.GBOdgovor.Size = New System.Drawing.Size(665, 112)
        Me.GBOdgovor.TabIndex = 20
        Me.GBOdgovor.Text = "GBOdgovor"
        Me.GBOdgovor.Visible = False
        '
        'lblOdgovor
        '
        Me.lblOdgovor.Location = New System.Drawing.Point(34, 34)
        Me.lblOdgovor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblOdgovor.Name = "lblOdgovor"
        Me.lblOdgovor.Size = New System.Drawing.Size(52, 13)
        Me.lblOdgovor.TabIndex = 27
        Me.lblOdgovor.Text = "lblOdgovor"
        '
        'txtOdgovor
        '
        Me.txtOdgovor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOdgovor.EnterMoveNextControl = True
        Me.txtOdgovor.Location = New System.Drawing.Point(141, 32)
        Me.txtOdgovor.Name = "txtOdgovor"
        Me.txtOdgovor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOdgovor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOdgovor.Properties.MaxLength = 2000
        Me.txtOdgovor.Size = New System.Drawing.Size(383, 73)
        Me.txtOdgovor.TabIndex = 21
        '
        'GBBrowseDoc
        '
        Me.GBBrowseDoc.Controls.Add(Me.btnBrowse)
        Me.GBBrowseDoc.Controls.Add(Me.txtFileName)
        Me.GBBrowseDoc.Controls.Add(Me.lblDokument)
        Me.GBBrowseDoc.Location = New System.Drawing.Point(0, 384)
        Me.GBBrowseDoc.Name = "GBBrowseDoc"
        Me.GBBrowseDoc.Size = New System.Drawing.Size(665, 112)
        Me.GBBrowseDoc.TabIndex = 104
        Me.GBBrowseDoc.Text = "GBBrowseDoc"
        Me.GBBrowseDoc.Visible = False
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Appearance.Options.UseTextOptions = True
        Me.btnBrowse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrowse.Location = New System.Drawing.Point(466, 78)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(62, 22)
        Me.btnBrowse.TabIndex = 105
        Me.btnBrowse.Text = "..."
        '
        'txtFileName
        '
        Me.txtFileName.EditValue = ""
        Me.txtFileName.Enabled = False
        Me.txtFileName.EnterMoveNextControl = True
        Me.txtFileName.Location = New System.Drawing.Point(141, 40)
        Me.txtFileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFileName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFileName.Properties.MaxLength = 13
        Me.txtFileName.Size = New System.Drawing.Size(383, 20)
        Me.txtFileName.TabIndex = 104
        '
        'lblDokument
        '
        Me.lblDokument.Location = New System.Drawing.Point(34, 43)
        Me.lblDokument.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Size = New System.Drawing.Size(58, 13)
        Me.lblDokument.TabIndex = 103
        Me.lblDokument.Text = "lblDokument"
        '
        'IL
        '
        Me.IL.ImageStream = CType(resources.GetObject("IL.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL.TransparentColor = System.Drawing.Color.Transparent
        Me.IL.Images.SetKeyName(0, "korespodencija_64.png")
        Me.IL.Images.SetKeyName(1, "sastanci_64.png")
        Me.IL.Images.SetKeyName(2, "zadaci_64.png")
        Me.IL.Images.SetKeyName(3, "dokumenti_64.png")
        Me.IL.Images.SetKeyName(4, "kampanje_64.png")
        Me.IL.Images.SetKeyName(5, "proizvodi_64.png")
        Me.IL.Images.SetKeyName(6, "zabiljeske_64.png")
        '
        'CRMSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(684, 562)
        Me.Controls.Add(Me.LV)
        Me.Controls.Add(Me.GBBrowseDoc)
        Me.Controls.Add(Me.GBOdgovor)
        Me.Controls.Add(Me.GBOsnovno)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMSingle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMSingle"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GBOsnovno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBOsnovno.ResumeLayout(False)
        Me.GBOsnovno.PerformLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArtikal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GBOdgovor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBOdgovor.ResumeLayout(False)
        Me.GBOdgovor.PerformLayout()
        CType(Me.txtOdgovor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GBBrowseDoc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBBrowseDoc.ResumeLayout(False)
        Me.GBBrowseDoc.PerformLayout()
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GBOsnovno As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArtikal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GBOdgovor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblOdgovor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOdgovor As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblDokument As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IL As System.Windows.Forms.ImageList
    Friend WithEvents GBBrowseDoc As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LV As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepNacinPlacanja As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRADNOMJESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepIznosUplate As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents OpenDLG As System.Windows.Forms.OpenFileDialog
End Class
