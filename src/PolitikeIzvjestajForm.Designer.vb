<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PolitikeIzvjestajForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PolitikeIzvjestajForm))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.cboNaziv = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 195)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 104
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(476, 195)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 103
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(509, 12)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 111
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(248, 84)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 4
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(123, 84)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deOdDatuma.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(33, 87)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(34, 113)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(123, 110)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deDodatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.deDodatuma.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDodatuma.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(33, 59)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 114
        Me.lblNaziv.Text = "lblNaziv"
        '
        'cboNaziv
        '
        Me.cboNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNaziv.EnterMoveNextControl = True
        Me.cboNaziv.Location = New System.Drawing.Point(123, 56)
        Me.cboNaziv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboNaziv.Name = "cboNaziv"
        Me.cboNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNaziv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNaziv.Properties.NullText = ""
        Me.cboNaziv.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboNaziv.Properties.ShowFooter = False
        Me.cboNaziv.Properties.ShowHeader = False
        Me.cboNaziv.Size = New System.Drawing.Size(357, 20)
        Me.cboNaziv.TabIndex = 0
        '
        'PolitikeIzvjestajForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(584, 239)
        Me.Controls.Add(Me.cboNaziv)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.deOdDatuma)
        Me.Controls.Add(Me.lblOdDatuma)
        Me.Controls.Add(Me.lblDoDatuma)
        Me.Controls.Add(Me.deDodatuma)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PolitikeIzvjestajForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PolitikeIzvjestajForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboNaziv As DevExpress.XtraEditors.LookUpEdit
End Class
