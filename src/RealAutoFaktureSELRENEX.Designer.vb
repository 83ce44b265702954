<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealAutoFaktureSELRENEX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealAutoFaktureSELRENEX))
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Konto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.deNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCObjekti
        '
        Me.GCObjekti.Location = New System.Drawing.Point(12, 12)
        Me.GCObjekti.MainView = Me.GView
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(448, 119)
        Me.GCObjekti.TabIndex = 74
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Naziv, Me.col_Konto})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCObjekti
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.Caption = "id"
        Me.col_ID.FieldName = "OB_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.Visible = True
        Me.col_ID.VisibleIndex = 0
        Me.col_ID.Width = 40
        '
        'col_Naziv
        '
        Me.col_Naziv.Caption = "naziv"
        Me.col_Naziv.FieldName = "OB_NAZIV"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 1
        Me.col_Naziv.Width = 279
        '
        'col_Konto
        '
        Me.col_Konto.Caption = "konto"
        Me.col_Konto.FieldName = "OB_SKLADISTE"
        Me.col_Konto.Name = "col_Konto"
        Me.col_Konto.OptionsColumn.AllowEdit = False
        Me.col_Konto.OptionsColumn.AllowFocus = False
        Me.col_Konto.Visible = True
        Me.col_Konto.VisibleIndex = 2
        Me.col_Konto.Width = 125
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 243)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 77
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(364, 243)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 76
        Me.btnKreiraj.Text = "kreiraj"
        '
        'lblNaDan
        '
        Me.lblNaDan.Location = New System.Drawing.Point(116, 203)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(42, 13)
        Me.lblNaDan.TabIndex = 79
        Me.lblNaDan.Text = "lblNaDan"
        '
        'deNaDan
        '
        Me.deNaDan.EditValue = Nothing
        Me.deNaDan.EnterMoveNextControl = True
        Me.deNaDan.Location = New System.Drawing.Point(215, 200)
        Me.deNaDan.Name = "deNaDan"
        Me.deNaDan.Properties.Appearance.Options.UseTextOptions = True
        Me.deNaDan.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deNaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deNaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNaDan.Properties.Mask.EditMask = ""
        Me.deNaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deNaDan.Properties.MaxLength = 100
        Me.deNaDan.Size = New System.Drawing.Size(109, 20)
        Me.deNaDan.TabIndex = 78
        '
        'seMjesec
        '
        Me.seMjesec.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.EnterMoveNextControl = True
        Me.seMjesec.Location = New System.Drawing.Point(215, 147)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Properties.Appearance.Options.UseTextOptions = True
        Me.seMjesec.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.seMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seMjesec.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seMjesec.Properties.IsFloatValue = False
        Me.seMjesec.Properties.Mask.EditMask = "N00"
        Me.seMjesec.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seMjesec.Properties.MaxLength = 8
        Me.seMjesec.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.seMjesec.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.Size = New System.Drawing.Size(109, 20)
        Me.seMjesec.TabIndex = 80
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(116, 150)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 82
        Me.lblMjesec.Text = "lblMjesec"
        '
        'seGodina
        '
        Me.seGodina.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.EnterMoveNextControl = True
        Me.seGodina.Location = New System.Drawing.Point(215, 173)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Properties.Appearance.Options.UseTextOptions = True
        Me.seGodina.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.seGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seGodina.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seGodina.Properties.IsFloatValue = False
        Me.seGodina.Properties.Mask.EditMask = "N00"
        Me.seGodina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seGodina.Properties.MaxLength = 8
        Me.seGodina.Properties.MaxValue = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.seGodina.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.Size = New System.Drawing.Size(109, 20)
        Me.seGodina.TabIndex = 81
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(116, 176)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 83
        Me.lblGodina.Text = "lblGodina"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(396, 144)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 84
        '
        'RealAutoFaktureSELRENEX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(473, 287)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.seMjesec)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.lblGodina)
        Me.Controls.Add(Me.lblNaDan)
        Me.Controls.Add(Me.deNaDan)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.GCObjekti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RealAutoFaktureSELRENEX"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealAutoFaktureSELRENEX"
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCObjekti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Konto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
End Class
