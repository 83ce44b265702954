<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMKarticaUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'UserForm overrides dispose to clean up the component list.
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
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.ceDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.rgCijene = New DevExpress.XtraEditors.RadioGroup()
        Me.ceSamoTekuciPeriod = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSaPredracunima = New DevExpress.XtraEditors.CheckEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoTekuciPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSaPredracunima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(529, 282)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsBehavior.ReadOnly = True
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
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 435)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "IzlazA"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(445, 435)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(12, 329)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 4
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deNaDan
        '
        Me.deNaDan.EditValue = Nothing
        Me.deNaDan.EnterMoveNextControl = True
        Me.deNaDan.Location = New System.Drawing.Point(84, 326)
        Me.deNaDan.Name = "deNaDan"
        Me.deNaDan.Properties.Appearance.Options.UseTextOptions = True
        Me.deNaDan.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deNaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deNaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNaDan.Properties.Mask.EditMask = ""
        Me.deNaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deNaDan.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deNaDan.Properties.NullDate = New Date(1939, 7, 7, 16, 57, 15, 0)
        Me.deNaDan.Size = New System.Drawing.Size(126, 20)
        Me.deNaDan.TabIndex = 5
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(12, 303)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 1
        Me.lblSifra.Text = "lblSifra"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(84, 300)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(126, 20)
        Me.txtSifra.TabIndex = 2
        '
        'lbnSifra
        '
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(216, 303)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(325, 18)
        Me.lbnSifra.TabIndex = 3
        Me.lbnSifra.Text = "lbnSifra"
        '
        'ceDnevnaObrada
        '
        Me.ceDnevnaObrada.EnterMoveNextControl = True
        Me.ceDnevnaObrada.Location = New System.Drawing.Point(82, 352)
        Me.ceDnevnaObrada.Name = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Properties.Caption = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Size = New System.Drawing.Size(226, 20)
        Me.ceDnevnaObrada.TabIndex = 6
        '
        'rgCijene
        '
        Me.rgCijene.EditValue = CShort(0)
        Me.rgCijene.EnterMoveNextControl = True
        Me.rgCijene.Location = New System.Drawing.Point(358, 336)
        Me.rgCijene.Name = "rgCijene"
        Me.rgCijene.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCijene.Properties.Appearance.Options.UseBackColor = True
        Me.rgCijene.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "nab c"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "vpC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "mpC")})
        Me.rgCijene.Size = New System.Drawing.Size(183, 93)
        Me.rgCijene.TabIndex = 8
        Me.rgCijene.Visible = False
        '
        'ceSamoTekuciPeriod
        '
        Me.ceSamoTekuciPeriod.EnterMoveNextControl = True
        Me.ceSamoTekuciPeriod.Location = New System.Drawing.Point(82, 377)
        Me.ceSamoTekuciPeriod.Name = "ceSamoTekuciPeriod"
        Me.ceSamoTekuciPeriod.Properties.Caption = "ceSamoTekuciPeriod"
        Me.ceSamoTekuciPeriod.Size = New System.Drawing.Size(226, 20)
        Me.ceSamoTekuciPeriod.TabIndex = 7
        Me.ceSamoTekuciPeriod.Visible = False
        '
        'ceSaPredracunima
        '
        Me.ceSaPredracunima.EnterMoveNextControl = True
        Me.ceSaPredracunima.Location = New System.Drawing.Point(82, 402)
        Me.ceSaPredracunima.Name = "ceSaPredracunima"
        Me.ceSaPredracunima.Properties.Caption = "ceSaPredracunima"
        Me.ceSaPredracunima.Size = New System.Drawing.Size(226, 20)
        Me.ceSaPredracunima.TabIndex = 11
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(203, 422)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 12
        Me.lblJM.Text = "lblJM"
        Me.lblJM.Visible = False
        '
        'cboJM
        '
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(232, 419)
        Me.cboJM.Name = "cboJM"
        Me.cboJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboJM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJM.Properties.DropDownRows = 5
        Me.cboJM.Properties.NullText = ""
        Me.cboJM.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboJM.Properties.ShowFooter = False
        Me.cboJM.Properties.ShowHeader = False
        Me.cboJM.Size = New System.Drawing.Size(100, 20)
        Me.cboJM.TabIndex = 13
        Me.cboJM.Visible = False
        '
        'RMKarticaUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 479)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.ceSaPredracunima)
        Me.Controls.Add(Me.ceSamoTekuciPeriod)
        Me.Controls.Add(Me.rgCijene)
        Me.Controls.Add(Me.ceDnevnaObrada)
        Me.Controls.Add(Me.lbnSifra)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deNaDan)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMKarticaUpitnaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMKarticaUpitnaForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoTekuciPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSaPredracunima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgCijene As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceSamoTekuciPeriod As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSaPredracunima As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
End Class
