Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSInventuraSta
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ceRashod = New DevExpress.XtraEditors.CheckEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.cboObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ceRashod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ceRashod)
        Me.GroupControl1.Controls.Add(Me.lblObrJed)
        Me.GroupControl1.Controls.Add(Me.cboObrJed)
        Me.GroupControl1.Controls.Add(Me.lblStatus)
        Me.GroupControl1.Controls.Add(Me.cboStatus)
        Me.GroupControl1.Controls.Add(Me.lblNapomena)
        Me.GroupControl1.Controls.Add(Me.txtNapomena)
        Me.GroupControl1.Controls.Add(Me.txtSifra)
        Me.GroupControl1.Controls.Add(Me.lbnSifra)
        Me.GroupControl1.Controls.Add(Me.lblSifra)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(560, 337)
        Me.GroupControl1.TabIndex = 0
        '
        'ceRashod
        '
        Me.ceRashod.Location = New System.Drawing.Point(166, 179)
        Me.ceRashod.Name = "ceRashod"
        Me.ceRashod.Properties.Caption = "ceRashod"
        Me.ceRashod.Size = New System.Drawing.Size(75, 19)
        Me.ceRashod.TabIndex = 5
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblObrJed.Location = New System.Drawing.Point(66, 155)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 29
        Me.lblObrJed.Text = "lblObrJed"
        '
        'cboObrJed
        '
        Me.cboObrJed.Location = New System.Drawing.Point(166, 152)
        Me.cboObrJed.Name = "cboObrJed"
        Me.cboObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboObrJed.Properties.DropDownRows = 11
        Me.cboObrJed.Properties.NullText = ""
        Me.cboObrJed.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveUpdate
        Me.cboObrJed.Properties.PopupSizeable = False
        Me.cboObrJed.Properties.PopupWidth = 145
        Me.cboObrJed.Properties.ShowFooter = False
        Me.cboObrJed.Properties.ShowHeader = False
        Me.cboObrJed.Size = New System.Drawing.Size(363, 20)
        Me.cboObrJed.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Location = New System.Drawing.Point(66, 129)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(41, 13)
        Me.lblStatus.TabIndex = 27
        Me.lblStatus.Text = "lblStatus"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(166, 126)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.DropDownRows = 11
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveUpdate
        Me.cboStatus.Properties.PopupSizeable = False
        Me.cboStatus.Properties.PopupWidth = 145
        Me.cboStatus.Properties.ShowFooter = False
        Me.cboStatus.Properties.ShowHeader = False
        Me.cboStatus.Size = New System.Drawing.Size(363, 20)
        Me.cboStatus.TabIndex = 3
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNapomena.Location = New System.Drawing.Point(66, 103)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(74, 13)
        Me.lblNapomena.TabIndex = 25
        Me.lblNapomena.Text = "lblOpisKnjizenja"
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(166, 100)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNapomena.Properties.MaxLength = 50
        Me.txtNapomena.Size = New System.Drawing.Size(363, 20)
        Me.txtNapomena.TabIndex = 2
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(166, 74)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifra.Properties.MaxLength = 10
        Me.txtSifra.Size = New System.Drawing.Size(127, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lbnSifra
        '
        Me.lbnSifra.Location = New System.Drawing.Point(307, 77)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 9
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSifra.Location = New System.Drawing.Point(66, 77)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 8
        Me.lblSifra.Text = "lblSifra"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(476, 357)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 357)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'SSInventuraSta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(584, 399)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(557, 438)
        Me.Name = "SSInventuraSta"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSInventuraSta"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ceRashod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceRashod As DevExpress.XtraEditors.CheckEdit
End Class
