<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealUpitnaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealUpitnaForm))
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Konto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCObjekti
        '
        Me.GCObjekti.Location = New System.Drawing.Point(12, 12)
        Me.GCObjekti.MainView = Me.GView
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(448, 119)
        Me.GCObjekti.TabIndex = 75
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Naziv, Me.col_Konto})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 252)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 79
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(364, 252)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 78
        Me.btnPrint.Text = "print"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(396, 151)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 85
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(311, 163)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 90
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(187, 163)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 87
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(127, 166)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 86
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(127, 192)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 88
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(186, 189)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deDodatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.deDodatuma.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 89
        '
        'RealUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(468, 296)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.deOdDatuma)
        Me.Controls.Add(Me.lblOdDatuma)
        Me.Controls.Add(Me.lblDoDatuma)
        Me.Controls.Add(Me.deDodatuma)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GCObjekti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RealUpitnaForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealUpitnaForm"
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCObjekti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Konto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
End Class
