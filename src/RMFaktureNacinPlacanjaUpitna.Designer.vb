Imports DevExpress.XtraBars
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMFaktureNacinPlacanjaUpitna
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
        Me.GCSkladista = New DevExpress.XtraGrid.GridControl()
        Me.GVSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.ceDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.rgNacin = New DevExpress.XtraEditors.RadioGroup()
        Me.cePoSmjeniKasi = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgNacin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoSmjeniKasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSkladista
        '
        Me.GCSkladista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSkladista.Location = New System.Drawing.Point(12, 12)
        Me.GCSkladista.MainView = Me.GVSkladista
        Me.GCSkladista.Name = "GCSkladista"
        Me.GCSkladista.Size = New System.Drawing.Size(464, 182)
        Me.GCSkladista.TabIndex = 0
        Me.GCSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladista})
        '
        'GVSkladista
        '
        Me.GVSkladista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GVSkladista.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSkladista.GridControl = Me.GCSkladista
        Me.GVSkladista.Name = "GVSkladista"
        Me.GVSkladista.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVSkladista.OptionsCustomization.AllowGroup = False
        Me.GVSkladista.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladista.OptionsNavigation.UseTabKey = False
        Me.GVSkladista.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVSkladista.OptionsView.ShowGroupPanel = False
        Me.GVSkladista.OptionsView.ShowIndicator = False
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 45
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 479
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        Me.colvrsta_skladista.Width = 74
        '
        'GCPeriod
        '
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(12, 200)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(303, 100)
        Me.GCPeriod.TabIndex = 1
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(224, 33)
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
        Me.deOdDatuma.Location = New System.Drawing.Point(92, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 56, 47, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(126, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(16, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(16, 64)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(92, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 56, 57, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(126, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 375)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(380, 375)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 5
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'ceDnevnaObrada
        '
        Me.ceDnevnaObrada.EnterMoveNextControl = True
        Me.ceDnevnaObrada.Location = New System.Drawing.Point(15, 306)
        Me.ceDnevnaObrada.Name = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Properties.Caption = "dnevna obrada"
        Me.ceDnevnaObrada.Size = New System.Drawing.Size(226, 20)
        Me.ceDnevnaObrada.TabIndex = 2
        '
        'rgNacin
        '
        Me.rgNacin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgNacin.EditValue = CType(0S, Short)
        Me.rgNacin.EnterMoveNextControl = True
        Me.rgNacin.Location = New System.Drawing.Point(12, 331)
        Me.rgNacin.Name = "rgNacin"
        Me.rgNacin.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNacin.Properties.Appearance.Options.UseBackColor = True
        Me.rgNacin.Properties.Columns = 2
        Me.rgNacin.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "po sklad"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "po dans")})
        Me.rgNacin.Size = New System.Drawing.Size(464, 34)
        Me.rgNacin.TabIndex = 4
        '
        'cePoSmjeniKasi
        '
        Me.cePoSmjeniKasi.EnterMoveNextControl = True
        Me.cePoSmjeniKasi.Location = New System.Drawing.Point(247, 306)
        Me.cePoSmjeniKasi.Name = "cePoSmjeniKasi"
        Me.cePoSmjeniKasi.Properties.Caption = "po smjeni i kasi"
        Me.cePoSmjeniKasi.Size = New System.Drawing.Size(226, 20)
        Me.cePoSmjeniKasi.TabIndex = 3
        '
        'RMFaktureNacinPlacanjaUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(488, 419)
        Me.Controls.Add(Me.cePoSmjeniKasi)
        Me.Controls.Add(Me.rgNacin)
        Me.Controls.Add(Me.ceDnevnaObrada)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.GCSkladista)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(490, 451)
        Me.Name = "RMFaktureNacinPlacanjaUpitna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMFaktureNacinPlacanjaUpitna"
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgNacin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoSmjeniKasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgNacin As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cePoSmjeniKasi As DevExpress.XtraEditors.CheckEdit
End Class
