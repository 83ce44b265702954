<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKZatvaranjeForm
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
        Me.btnZatvaranje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GCRacuni = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZATVORENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOTVORENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDonesenoZatvoreno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtOtvoreneUplate = New DevExpress.XtraEditors.TextEdit()
        Me.lblOtvoreneUplate = New DevExpress.XtraEditors.LabelControl()
        Me.txtZatvoreneUplate = New DevExpress.XtraEditors.TextEdit()
        Me.lblZatvoreneUplate = New DevExpress.XtraEditors.LabelControl()
        Me.txtUkupnoUplate = New DevExpress.XtraEditors.TextEdit()
        Me.lblUkupnoUplate = New DevExpress.XtraEditors.LabelControl()
        Me.btnAutomatski = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPonisti = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.cePrikaziSve = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtvoreneUplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZatvoreneUplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkupnoUplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrikaziSve.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnZatvaranje
        '
        Me.btnZatvaranje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZatvaranje.Location = New System.Drawing.Point(593, 377)
        Me.btnZatvaranje.Name = "btnZatvaranje"
        Me.btnZatvaranje.Size = New System.Drawing.Size(96, 32)
        Me.btnZatvaranje.TabIndex = 9
        Me.btnZatvaranje.Text = "snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 379)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "izlaz"
        '
        'GCRacuni
        '
        Me.GCRacuni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRacuni.Location = New System.Drawing.Point(12, 37)
        Me.GCRacuni.MainView = Me.GView
        Me.GCRacuni.Name = "GCRacuni"
        Me.GCRacuni.Size = New System.Drawing.Size(677, 302)
        Me.GCRacuni.TabIndex = 2
        Me.GCRacuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colRACUN, Me.colDATUM, Me.colIZNOS, Me.colZATVORENO, Me.colOTVORENO, Me.colOPIS, Me.colPARTNER, Me.colKONTO, Me.colOBRJED, Me.colDonesenoZatvoreno})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCRacuni
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsCustomization.AllowColumnMoving = False
        Me.GView.OptionsCustomization.AllowFilter = False
        Me.GView.OptionsMenu.EnableColumnMenu = False
        Me.GView.OptionsMenu.EnableFooterMenu = False
        Me.GView.OptionsMenu.EnableGroupPanelMenu = False
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.Width = 40
        '
        'colRACUN
        '
        Me.colRACUN.Caption = "dok"
        Me.colRACUN.FieldName = "RACUN"
        Me.colRACUN.Name = "colRACUN"
        Me.colRACUN.OptionsColumn.AllowEdit = False
        Me.colRACUN.OptionsColumn.AllowFocus = False
        Me.colRACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRACUN.Visible = True
        Me.colRACUN.VisibleIndex = 0
        Me.colRACUN.Width = 90
        '
        'colDATUM
        '
        Me.colDATUM.AppearanceCell.Options.UseTextOptions = True
        Me.colDATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATUM.Caption = "datum"
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.OptionsColumn.AllowEdit = False
        Me.colDATUM.OptionsColumn.AllowFocus = False
        Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 1
        Me.colDATUM.Width = 90
        '
        'colIZNOS
        '
        Me.colIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 2
        Me.colIZNOS.Width = 100
        '
        'colZATVORENO
        '
        Me.colZATVORENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colZATVORENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZATVORENO.DisplayFormat.FormatString = "n2"
        Me.colZATVORENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZATVORENO.FieldName = "ZATVORENO"
        Me.colZATVORENO.Name = "colZATVORENO"
        Me.colZATVORENO.OptionsColumn.AllowEdit = False
        Me.colZATVORENO.OptionsColumn.AllowFocus = False
        Me.colZATVORENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZATVORENO.Visible = True
        Me.colZATVORENO.VisibleIndex = 3
        '
        'colOTVORENO
        '
        Me.colOTVORENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colOTVORENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOTVORENO.DisplayFormat.FormatString = "n2"
        Me.colOTVORENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOTVORENO.FieldName = "OTVORENO"
        Me.colOTVORENO.Name = "colOTVORENO"
        Me.colOTVORENO.OptionsColumn.AllowEdit = False
        Me.colOTVORENO.OptionsColumn.AllowFocus = False
        Me.colOTVORENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOTVORENO.Visible = True
        Me.colOTVORENO.VisibleIndex = 4
        '
        'colOPIS
        '
        Me.colOPIS.FieldName = "OPIS"
        Me.colOPIS.Name = "colOPIS"
        Me.colOPIS.OptionsColumn.AllowEdit = False
        Me.colOPIS.OptionsColumn.AllowFocus = False
        Me.colOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOPIS.Visible = True
        Me.colOPIS.VisibleIndex = 5
        Me.colOPIS.Width = 152
        '
        'colPARTNER
        '
        Me.colPARTNER.FieldName = "PARTNER"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colKONTO
        '
        Me.colKONTO.FieldName = "KONTO"
        Me.colKONTO.Name = "colKONTO"
        Me.colKONTO.OptionsColumn.AllowEdit = False
        Me.colKONTO.OptionsColumn.AllowFocus = False
        Me.colKONTO.OptionsColumn.ShowInCustomizationForm = False
        Me.colKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colOBRJED
        '
        Me.colOBRJED.FieldName = "OBRJED"
        Me.colOBRJED.Name = "colOBRJED"
        Me.colOBRJED.OptionsColumn.AllowEdit = False
        Me.colOBRJED.OptionsColumn.AllowFocus = False
        Me.colOBRJED.OptionsColumn.ShowInCustomizationForm = False
        Me.colOBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colDonesenoZatvoreno
        '
        Me.colDonesenoZatvoreno.Caption = "colDonesenoZatvoreno"
        Me.colDonesenoZatvoreno.FieldName = "zatvoreno"
        Me.colDonesenoZatvoreno.Name = "colDonesenoZatvoreno"
        Me.colDonesenoZatvoreno.OptionsColumn.AllowEdit = False
        Me.colDonesenoZatvoreno.OptionsColumn.AllowFocus = False
        Me.colDonesenoZatvoreno.OptionsColumn.ShowInCustomizationForm = False
        Me.colDonesenoZatvoreno.Tag = New Decimal(0.0R)
        Me.colDonesenoZatvoreno.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'txtOtvoreneUplate
        '
        Me.txtOtvoreneUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtvoreneUplate.Enabled = False
        Me.txtOtvoreneUplate.Location = New System.Drawing.Point(589, 345)
        Me.txtOtvoreneUplate.Name = "txtOtvoreneUplate"
        Me.txtOtvoreneUplate.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOtvoreneUplate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOtvoreneUplate.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.Window
        Me.txtOtvoreneUplate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtOtvoreneUplate.Properties.ReadOnly = True
        Me.txtOtvoreneUplate.Size = New System.Drawing.Size(100, 20)
        Me.txtOtvoreneUplate.TabIndex = 8
        Me.txtOtvoreneUplate.TabStop = False
        '
        'lblOtvoreneUplate
        '
        Me.lblOtvoreneUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOtvoreneUplate.Location = New System.Drawing.Point(496, 348)
        Me.lblOtvoreneUplate.Name = "lblOtvoreneUplate"
        Me.lblOtvoreneUplate.Size = New System.Drawing.Size(87, 13)
        Me.lblOtvoreneUplate.TabIndex = 7
        Me.lblOtvoreneUplate.Text = "lblOtvoreneUplate"
        '
        'txtZatvoreneUplate
        '
        Me.txtZatvoreneUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZatvoreneUplate.Enabled = False
        Me.txtZatvoreneUplate.Location = New System.Drawing.Point(330, 345)
        Me.txtZatvoreneUplate.Name = "txtZatvoreneUplate"
        Me.txtZatvoreneUplate.Properties.Appearance.Options.UseTextOptions = True
        Me.txtZatvoreneUplate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtZatvoreneUplate.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.Window
        Me.txtZatvoreneUplate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtZatvoreneUplate.Properties.ReadOnly = True
        Me.txtZatvoreneUplate.Size = New System.Drawing.Size(100, 20)
        Me.txtZatvoreneUplate.TabIndex = 6
        Me.txtZatvoreneUplate.TabStop = False
        '
        'lblZatvoreneUplate
        '
        Me.lblZatvoreneUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZatvoreneUplate.Location = New System.Drawing.Point(233, 348)
        Me.lblZatvoreneUplate.Name = "lblZatvoreneUplate"
        Me.lblZatvoreneUplate.Size = New System.Drawing.Size(91, 13)
        Me.lblZatvoreneUplate.TabIndex = 5
        Me.lblZatvoreneUplate.Text = "lblZatvoreneUplate"
        '
        'txtUkupnoUplate
        '
        Me.txtUkupnoUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUkupnoUplate.Enabled = False
        Me.txtUkupnoUplate.Location = New System.Drawing.Point(95, 345)
        Me.txtUkupnoUplate.Name = "txtUkupnoUplate"
        Me.txtUkupnoUplate.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUkupnoUplate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUkupnoUplate.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.Window
        Me.txtUkupnoUplate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtUkupnoUplate.Properties.ReadOnly = True
        Me.txtUkupnoUplate.Size = New System.Drawing.Size(100, 20)
        Me.txtUkupnoUplate.TabIndex = 4
        Me.txtUkupnoUplate.TabStop = False
        '
        'lblUkupnoUplate
        '
        Me.lblUkupnoUplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUkupnoUplate.Location = New System.Drawing.Point(12, 348)
        Me.lblUkupnoUplate.Name = "lblUkupnoUplate"
        Me.lblUkupnoUplate.Size = New System.Drawing.Size(77, 13)
        Me.lblUkupnoUplate.TabIndex = 3
        Me.lblUkupnoUplate.Text = "lblUkupnoUplate"
        '
        'btnAutomatski
        '
        Me.btnAutomatski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAutomatski.Enabled = False
        Me.btnAutomatski.Location = New System.Drawing.Point(216, 379)
        Me.btnAutomatski.Name = "btnAutomatski"
        Me.btnAutomatski.Size = New System.Drawing.Size(96, 32)
        Me.btnAutomatski.TabIndex = 12
        Me.btnAutomatski.Text = "auto"
        '
        'btnPonisti
        '
        Me.btnPonisti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPonisti.Location = New System.Drawing.Point(114, 379)
        Me.btnPonisti.Name = "btnPonisti"
        Me.btnPonisti.Size = New System.Drawing.Size(96, 32)
        Me.btnPonisti.TabIndex = 11
        Me.btnPonisti.Text = "ponisti"
        '
        'lblPartner
        '
        Me.lblPartner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Appearance.Options.UseTextOptions = True
        Me.lblPartner.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPartner.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPartner.Location = New System.Drawing.Point(139, 12)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(550, 19)
        Me.lblPartner.TabIndex = 1
        Me.lblPartner.Text = "lblPartner"
        '
        'cePrikaziSve
        '
        Me.cePrikaziSve.EnterMoveNextControl = True
        Me.cePrikaziSve.Location = New System.Drawing.Point(10, 12)
        Me.cePrikaziSve.Name = "cePrikaziSve"
        Me.cePrikaziSve.Properties.Caption = "prikazi i neDospJele"
        Me.cePrikaziSve.Size = New System.Drawing.Size(123, 20)
        Me.cePrikaziSve.TabIndex = 0
        '
        'GKZatvaranjeForm
        '
        Me.AccessibleName = " "
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(701, 421)
        Me.Controls.Add(Me.cePrikaziSve)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.btnAutomatski)
        Me.Controls.Add(Me.btnPonisti)
        Me.Controls.Add(Me.txtOtvoreneUplate)
        Me.Controls.Add(Me.lblOtvoreneUplate)
        Me.Controls.Add(Me.txtZatvoreneUplate)
        Me.Controls.Add(Me.lblZatvoreneUplate)
        Me.Controls.Add(Me.txtUkupnoUplate)
        Me.Controls.Add(Me.lblUkupnoUplate)
        Me.Controls.Add(Me.GCRacuni)
        Me.Controls.Add(Me.btnZatvaranje)
        Me.Controls.Add(Me.btnIzlaz)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKZatvaranjeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKZatvaranjeForm"
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtvoreneUplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZatvoreneUplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkupnoUplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrikaziSve.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnZatvaranje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCRacuni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOtvoreneUplate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOtvoreneUplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZatvoreneUplate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblZatvoreneUplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUkupnoUplate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUkupnoUplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAutomatski As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPonisti As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colZATVORENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTVORENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePrikaziSve As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDonesenoZatvoreno As DevExpress.XtraGrid.Columns.GridColumn
End Class
