<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKImportNaloga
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
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.cmdBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.txtFile = New DevExpress.XtraEditors.TextEdit()
        Me.GCNalog = New DevExpress.XtraEditors.GroupControl()
        Me.ceProsireniFormat = New DevExpress.XtraEditors.CheckEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCNalog.SuspendLayout()
        CType(Me.ceProsireniFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBrowse.Location = New System.Drawing.Point(464, 14)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(90, 32)
        Me.cmdBrowse.TabIndex = 3
        Me.cmdBrowse.Text = "..."
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(219, 94)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 11
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(219, 68)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNaloga.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNaloga.TabIndex = 9
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatumNaloga.Location = New System.Drawing.Point(82, 94)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(99, 20)
        Me.lblDatumNaloga.TabIndex = 10
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojNaloga.Location = New System.Drawing.Point(82, 71)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(68, 14)
        Me.lblBrojNaloga.TabIndex = 8
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(219, 42)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpVN.Properties.Appearance.Options.UseFont = True
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(148, 20)
        Me.LookUpVN.TabIndex = 7
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Location = New System.Drawing.Point(82, 45)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 6
        Me.lblVN.Text = "lblVN"
        '
        'txtFile
        '
        Me.txtFile.EditValue = ""
        Me.txtFile.Enabled = False
        Me.txtFile.EnterMoveNextControl = True
        Me.txtFile.Location = New System.Drawing.Point(12, 20)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFile.Properties.Appearance.Options.UseFont = True
        Me.txtFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFile.Properties.Mask.EditMask = ""
        Me.txtFile.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtFile.Properties.MaxLength = 0
        Me.txtFile.Size = New System.Drawing.Size(446, 20)
        Me.txtFile.TabIndex = 12
        '
        'GCNalog
        '
        Me.GCNalog.Controls.Add(Me.LookUpVN)
        Me.GCNalog.Controls.Add(Me.lblVN)
        Me.GCNalog.Controls.Add(Me.deDatumNaloga)
        Me.GCNalog.Controls.Add(Me.lblBrojNaloga)
        Me.GCNalog.Controls.Add(Me.txtBrojNaloga)
        Me.GCNalog.Controls.Add(Me.lblDatumNaloga)
        Me.GCNalog.Location = New System.Drawing.Point(12, 71)
        Me.GCNalog.Name = "GCNalog"
        Me.GCNalog.Size = New System.Drawing.Size(542, 155)
        Me.GCNalog.TabIndex = 13
        Me.GCNalog.Text = "GCNalog"
        '
        'ceProsireniFormat
        '
        Me.ceProsireniFormat.Location = New System.Drawing.Point(12, 46)
        Me.ceProsireniFormat.Name = "ceProsireniFormat"
        Me.ceProsireniFormat.Properties.Caption = "Prošireni Format (sa PDV poljima)"
        Me.ceProsireniFormat.Size = New System.Drawing.Size(446, 19)
        Me.ceProsireniFormat.TabIndex = 12
        Me.ceProsireniFormat.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 232)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(442, 232)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 14
        Me.btnSnimi.Text = "snimi"
        '
        'GKImportNaloga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(566, 278)
        Me.Controls.Add(Me.ceProsireniFormat)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCNalog)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.cmdBrowse)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKImportNaloga"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKImportNaloga"
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCNalog.ResumeLayout(False)
        Me.GCNalog.PerformLayout()
        CType(Me.ceProsireniFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpenFD As OpenFileDialog
    Friend WithEvents cmdBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCNalog As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceProsireniFormat As DevExpress.XtraEditors.CheckEdit
End Class
