<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKKompenzacijskiNalog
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
        Me.GCFinNalog = New DevExpress.XtraEditors.GroupControl
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit
        Me.lblVN = New DevExpress.XtraEditors.LabelControl
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl
        Me.cboTipPartnera = New DevExpress.XtraEditors.LookUpEdit
        Me.lblTipPartnera = New DevExpress.XtraEditors.LabelControl
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnKreirajNalog = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GCFinNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCFinNalog.SuspendLayout()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipPartnera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCFinNalog
        '
        Me.GCFinNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCFinNalog.Controls.Add(Me.cboTipPartnera)
        Me.GCFinNalog.Controls.Add(Me.lblTipPartnera)
        Me.GCFinNalog.Controls.Add(Me.txtBrojNaloga)
        Me.GCFinNalog.Controls.Add(Me.LookUpVN)
        Me.GCFinNalog.Controls.Add(Me.lblVN)
        Me.GCFinNalog.Controls.Add(Me.deDatumNaloga)
        Me.GCFinNalog.Controls.Add(Me.lblBrojNaloga)
        Me.GCFinNalog.Controls.Add(Me.lblDatumNaloga)
        Me.GCFinNalog.Location = New System.Drawing.Point(12, 12)
        Me.GCFinNalog.Name = "GCFinNalog"
        Me.GCFinNalog.Size = New System.Drawing.Size(509, 230)
        Me.GCFinNalog.TabIndex = 1
        Me.GCFinNalog.TabStop = True
        Me.GCFinNalog.Text = "GCFinNalog"
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(127, 114)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(97, 20)
        Me.txtBrojNaloga.TabIndex = 3
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(127, 53)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Size = New System.Drawing.Size(220, 20)
        Me.LookUpVN.TabIndex = 1
        '
        'lblVN
        '
        Me.lblVN.Location = New System.Drawing.Point(127, 34)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(23, 13)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "lblVN"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(230, 114)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatumNaloga.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 17, 7, 42, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(117, 20)
        Me.deDatumNaloga.TabIndex = 5
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Location = New System.Drawing.Point(127, 95)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(62, 13)
        Me.lblBrojNaloga.TabIndex = 2
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Location = New System.Drawing.Point(230, 95)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(74, 13)
        Me.lblDatumNaloga.TabIndex = 4
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'cboTipPartnera
        '
        Me.cboTipPartnera.EnterMoveNextControl = True
        Me.cboTipPartnera.Location = New System.Drawing.Point(127, 180)
        Me.cboTipPartnera.Name = "cboTipPartnera"
        Me.cboTipPartnera.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTipPartnera.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTipPartnera.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipPartnera.Properties.NullText = ""
        Me.cboTipPartnera.Properties.ShowFooter = False
        Me.cboTipPartnera.Properties.ShowHeader = False
        Me.cboTipPartnera.Size = New System.Drawing.Size(220, 20)
        Me.cboTipPartnera.TabIndex = 7
        '
        'lblTipPartnera
        '
        Me.lblTipPartnera.Location = New System.Drawing.Point(127, 161)
        Me.lblTipPartnera.Name = "lblTipPartnera"
        Me.lblTipPartnera.Size = New System.Drawing.Size(66, 13)
        Me.lblTipPartnera.TabIndex = 6
        Me.lblTipPartnera.Text = "lblTipPartnera"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 257)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnKreirajNalog
        '
        Me.btnKreirajNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreirajNalog.Location = New System.Drawing.Point(425, 257)
        Me.btnKreirajNalog.Name = "btnKreirajNalog"
        Me.btnKreirajNalog.Size = New System.Drawing.Size(96, 32)
        Me.btnKreirajNalog.TabIndex = 5
        Me.btnKreirajNalog.Text = "kreiraj nalog"
        '
        'GKKompenzacijskiNalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(533, 301)
        Me.Controls.Add(Me.btnKreirajNalog)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCFinNalog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKKompenzacijskiNalog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKKompenzacijskiNalog"
        CType(Me.GCFinNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCFinNalog.ResumeLayout(False)
        Me.GCFinNalog.PerformLayout()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipPartnera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCFinNalog As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboTipPartnera As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTipPartnera As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreirajNalog As DevExpress.XtraEditors.SimpleButton
End Class
