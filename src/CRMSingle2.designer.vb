<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMSingle2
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GBOsnovno = New DevExpress.XtraEditors.GroupControl()
        Me.txtOdgovor = New DevExpress.XtraEditors.MemoEdit()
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
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.txtOstali = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblOdgovor = New DevExpress.XtraEditors.LabelControl()
        Me.lblOstali = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GBOsnovno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBOsnovno.SuspendLayout()
        CType(Me.txtOdgovor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArtikal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOstali.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 104
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(576, 517)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 103
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GBOsnovno
        '
        Me.GBOsnovno.Controls.Add(Me.lblOstali)
        Me.GBOsnovno.Controls.Add(Me.lblOdgovor)
        Me.GBOsnovno.Controls.Add(Me.lblNapomena)
        Me.GBOsnovno.Controls.Add(Me.txtOstali)
        Me.GBOsnovno.Controls.Add(Me.txtNapomena)
        Me.GBOsnovno.Controls.Add(Me.txtOdgovor)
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
        Me.GBOsnovno.Location = New System.Drawing.Point(12, 12)
        Me.GBOsnovno.Name = "GBOsnovno"
        Me.GBOsnovno.Size = New System.Drawing.Size(665, 499)
        Me.GBOsnovno.TabIndex = 105
        Me.GBOsnovno.Text = "GBOsnovno"
        '
        'txtOdgovor
        '
        Me.txtOdgovor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOdgovor.EnterMoveNextControl = True
        Me.txtOdgovor.Location = New System.Drawing.Point(141, 298)
        Me.txtOdgovor.Name = "txtOdgovor"
        Me.txtOdgovor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOdgovor.Properties.AppearanceFocused.Options.UseBackColor = True
        CType(Me.txtOdgovor.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 2000
        Me.txtOdgovor.Size = New System.Drawing.Size(383, 73)
        Me.txtOdgovor.TabIndex = 8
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
        Me.txtDatum.Enabled = False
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
        Me.txtSerBr.Enabled = False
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
        Me.txtArtikal.Enabled = False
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
        Me.txtPartner.Enabled = False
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
        Me.cboVrsta.Enabled = False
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
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.Enabled = False
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(141, 219)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        CType(Me.txtNapomena.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(383, 73)
        Me.txtNapomena.TabIndex = 27
        '
        'txtOstali
        '
        Me.txtOstali.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOstali.Enabled = False
        Me.txtOstali.EnterMoveNextControl = True
        Me.txtOstali.Location = New System.Drawing.Point(141, 377)
        Me.txtOstali.Name = "txtOstali"
        Me.txtOstali.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOstali.Properties.AppearanceFocused.Options.UseBackColor = True
        CType(Me.txtOstali.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 2000
        Me.txtOstali.Size = New System.Drawing.Size(383, 117)
        Me.txtOstali.TabIndex = 29
        '
        'lblNapomena
        '
        Me.lblNapomena.Location = New System.Drawing.Point(34, 220)
        Me.lblNapomena.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 30
        Me.lblNapomena.Text = "lblNapomena"
        '
        'lblOdgovor
        '
        Me.lblOdgovor.Location = New System.Drawing.Point(34, 299)
        Me.lblOdgovor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblOdgovor.Name = "lblOdgovor"
        Me.lblOdgovor.Size = New System.Drawing.Size(52, 13)
        Me.lblOdgovor.TabIndex = 31
        Me.lblOdgovor.Text = "lblOdgovor"
        '
        'lblOstali
        '
        Me.lblOstali.Location = New System.Drawing.Point(34, 378)
        Me.lblOstali.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblOstali.Name = "lblOstali"
        Me.lblOstali.Size = New System.Drawing.Size(37, 13)
        Me.lblOstali.TabIndex = 32
        Me.lblOstali.Text = "lblOstali"
        '
        'CRMSingle2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 561)
        Me.Controls.Add(Me.GBOsnovno)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMSingle2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMSingle2"
        CType(Me.GBOsnovno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBOsnovno.ResumeLayout(False)
        Me.GBOsnovno.PerformLayout()
        CType(Me.txtOdgovor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArtikal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOstali.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GBOsnovno As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtOdgovor As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArtikal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblOstali As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOdgovor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOstali As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
End Class
