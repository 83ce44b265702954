<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrometSmjeneUpitna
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.txtOdSmjene = New DevExpress.XtraEditors.TextEdit()
        Me.txtDoSmjene = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.ceSamoSaKase = New DevExpress.XtraEditors.CheckEdit()
        Me.ceDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.cePoArtiklima = New DevExpress.XtraEditors.CheckEdit()
        Me.cePoDatumu = New DevExpress.XtraEditors.CheckEdit()
        Me.ceGorivoPosebno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblKasa = New DevExpress.XtraEditors.LabelControl()
        Me.LookupKasa = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOdSmjene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoSmjene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoSaKase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoArtiklima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoDatumu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGorivoPosebno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupKasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(450, 219)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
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
        Me.colSKL_NAZIV.Width = 450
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
        Me.GCPeriod.Controls.Add(Me.txtOdSmjene)
        Me.GCPeriod.Controls.Add(Me.txtDoSmjene)
        Me.GCPeriod.Location = New System.Drawing.Point(12, 237)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(274, 100)
        Me.GCPeriod.TabIndex = 2
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(203, 35)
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
        Me.deOdDatuma.Location = New System.Drawing.Point(76, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 59, 0, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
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
        Me.deDodatuma.Location = New System.Drawing.Point(75, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 59, 10, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'txtOdSmjene
        '
        Me.txtOdSmjene.EditValue = "0"
        Me.txtOdSmjene.EnterMoveNextControl = True
        Me.txtOdSmjene.Location = New System.Drawing.Point(75, 35)
        Me.txtOdSmjene.Name = "txtOdSmjene"
        Me.txtOdSmjene.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOdSmjene.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtOdSmjene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOdSmjene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOdSmjene.Size = New System.Drawing.Size(114, 20)
        Me.txtOdSmjene.TabIndex = 1
        Me.txtOdSmjene.Visible = False
        '
        'txtDoSmjene
        '
        Me.txtDoSmjene.EditValue = "0"
        Me.txtDoSmjene.EnterMoveNextControl = True
        Me.txtDoSmjene.Location = New System.Drawing.Point(76, 61)
        Me.txtDoSmjene.Name = "txtDoSmjene"
        Me.txtDoSmjene.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDoSmjene.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDoSmjene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDoSmjene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDoSmjene.Size = New System.Drawing.Size(114, 20)
        Me.txtDoSmjene.TabIndex = 3
        Me.txtDoSmjene.Visible = False
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(366, 442)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 10
        Me.btnPrintaj.Text = "PrintajJ"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 442)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 11
        Me.btnOtkazi.Text = "Otkazilovic"
        '
        'ceSamoSaKase
        '
        Me.ceSamoSaKase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceSamoSaKase.EnterMoveNextControl = True
        Me.ceSamoSaKase.Location = New System.Drawing.Point(12, 393)
        Me.ceSamoSaKase.Name = "ceSamoSaKase"
        Me.ceSamoSaKase.Properties.Caption = "ceSamoSaKase"
        Me.ceSamoSaKase.Size = New System.Drawing.Size(221, 20)
        Me.ceSamoSaKase.TabIndex = 5
        '
        'ceDnevnaObrada
        '
        Me.ceDnevnaObrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceDnevnaObrada.EnterMoveNextControl = True
        Me.ceDnevnaObrada.Location = New System.Drawing.Point(12, 368)
        Me.ceDnevnaObrada.Name = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Properties.Caption = "dnevna obrada"
        Me.ceDnevnaObrada.Size = New System.Drawing.Size(297, 20)
        Me.ceDnevnaObrada.TabIndex = 4
        '
        'cePoArtiklima
        '
        Me.cePoArtiklima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePoArtiklima.EnterMoveNextControl = True
        Me.cePoArtiklima.Location = New System.Drawing.Point(12, 418)
        Me.cePoArtiklima.Name = "cePoArtiklima"
        Me.cePoArtiklima.Properties.Caption = "cePoArtiklima"
        Me.cePoArtiklima.Size = New System.Drawing.Size(221, 20)
        Me.cePoArtiklima.TabIndex = 8
        '
        'cePoDatumu
        '
        Me.cePoDatumu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePoDatumu.EditValue = True
        Me.cePoDatumu.EnterMoveNextControl = True
        Me.cePoDatumu.Location = New System.Drawing.Point(12, 343)
        Me.cePoDatumu.Name = "cePoDatumu"
        Me.cePoDatumu.Properties.Caption = "cePoDatumu"
        Me.cePoDatumu.Size = New System.Drawing.Size(297, 20)
        Me.cePoDatumu.TabIndex = 3
        '
        'ceGorivoPosebno
        '
        Me.ceGorivoPosebno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceGorivoPosebno.EnterMoveNextControl = True
        Me.ceGorivoPosebno.Location = New System.Drawing.Point(241, 418)
        Me.ceGorivoPosebno.Name = "ceGorivoPosebno"
        Me.ceGorivoPosebno.Properties.Caption = "ceGorivoPosebno"
        Me.ceGorivoPosebno.Size = New System.Drawing.Size(221, 20)
        Me.ceGorivoPosebno.TabIndex = 9
        Me.ceGorivoPosebno.Visible = False
        '
        'lblKasa
        '
        Me.lblKasa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKasa.Location = New System.Drawing.Point(243, 396)
        Me.lblKasa.Name = "lblKasa"
        Me.lblKasa.Size = New System.Drawing.Size(24, 13)
        Me.lblKasa.TabIndex = 6
        Me.lblKasa.Text = "kaSA"
        '
        'LookupKasa
        '
        Me.LookupKasa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookupKasa.Location = New System.Drawing.Point(273, 393)
        Me.LookupKasa.Name = "LookupKasa"
        Me.LookupKasa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookupKasa.Properties.DropDownRows = 11
        Me.LookupKasa.Properties.NullText = ""
        Me.LookupKasa.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.LookupKasa.Properties.PopupSizeable = False
        Me.LookupKasa.Properties.PopupWidth = 145
        Me.LookupKasa.Properties.ShowFooter = False
        Me.LookupKasa.Properties.ShowHeader = False
        Me.LookupKasa.Size = New System.Drawing.Size(105, 20)
        Me.LookupKasa.TabIndex = 7
        '
        'PrometSmjeneUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 486)
        Me.Controls.Add(Me.LookupKasa)
        Me.Controls.Add(Me.lblKasa)
        Me.Controls.Add(Me.ceGorivoPosebno)
        Me.Controls.Add(Me.cePoDatumu)
        Me.Controls.Add(Me.cePoArtiklima)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.ceSamoSaKase)
        Me.Controls.Add(Me.ceDnevnaObrada)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrometSmjeneUpitna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrometSmjeneUpitna"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOdSmjene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDoSmjene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoSaKase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoArtiklima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoDatumu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGorivoPosebno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupKasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceSamoSaKase As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePoArtiklima As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePoDatumu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtOdSmjene As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDoSmjene As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceGorivoPosebno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblKasa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookupKasa As DevExpress.XtraEditors.LookUpEdit
End Class
