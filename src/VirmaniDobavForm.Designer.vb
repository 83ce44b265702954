<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirmaniDobavForm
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
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDobavljac = New DevExpress.XtraEditors.TextEdit()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.lbnDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.cePrikaziSve = New DevExpress.XtraEditors.CheckEdit()
        Me.ceZbirno = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrikaziSve.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZbirno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCRacuni
        '
        Me.GCRacuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCRacuni.Location = New System.Drawing.Point(12, 38)
        Me.GCRacuni.MainView = Me.GView
        Me.GCRacuni.Name = "GCRacuni"
        Me.GCRacuni.Size = New System.Drawing.Size(677, 396)
        Me.GCRacuni.TabIndex = 5
        Me.GCRacuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colRACUN, Me.colDATUM, Me.colIZNOS, Me.colZATVORENO, Me.colOTVORENO, Me.colOPIS, Me.colPARTNER, Me.colKONTO, Me.colOBRJED})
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
        Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(593, 440)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrenesi.TabIndex = 6
        Me.btnPrenesi.Text = "prenesi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 440)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "izlaz"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(95, 12)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(100, 20)
        Me.txtDobavljac.TabIndex = 1
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Location = New System.Drawing.Point(12, 15)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 0
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnDobavljac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnDobavljac.Location = New System.Drawing.Point(201, 11)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(257, 21)
        Me.lbnDobavljac.TabIndex = 2
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(593, 4)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 28)
        Me.btnOsvjezi.TabIndex = 4
        Me.btnOsvjezi.Text = "osvjezi"
        '
        'cePrikaziSve
        '
        Me.cePrikaziSve.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePrikaziSve.EnterMoveNextControl = True
        Me.cePrikaziSve.Location = New System.Drawing.Point(464, 9)
        Me.cePrikaziSve.Name = "cePrikaziSve"
        Me.cePrikaziSve.Properties.Caption = "prikazi i neDospJele"
        Me.cePrikaziSve.Size = New System.Drawing.Size(123, 20)
        Me.cePrikaziSve.TabIndex = 3
        '
        'ceZbirno
        '
        Me.ceZbirno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceZbirno.EnterMoveNextControl = True
        Me.ceZbirno.Location = New System.Drawing.Point(275, 449)
        Me.ceZbirno.Name = "ceZbirno"
        Me.ceZbirno.Properties.Caption = "ceZbirno"
        Me.ceZbirno.Size = New System.Drawing.Size(123, 20)
        Me.ceZbirno.TabIndex = 8
        '
        'VirmaniDobavForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(701, 484)
        Me.Controls.Add(Me.ceZbirno)
        Me.Controls.Add(Me.cePrikaziSve)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.lbnDobavljac)
        Me.Controls.Add(Me.txtDobavljac)
        Me.Controls.Add(Me.lblDobavljac)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCRacuni)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VirmaniDobavForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VirmaniDobavForm"
        CType(Me.GCRacuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrikaziSve.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZbirno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCRacuni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZATVORENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTVORENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDobavljac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cePrikaziSve As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceZbirno As DevExpress.XtraEditors.CheckEdit
End Class
