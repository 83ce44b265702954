<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FakturePredacuniKontrola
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FakturePredacuniKontrola))
        Me.GCFAZ = New DevExpress.XtraGrid.GridControl()
        Me.GVFAZ = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFAZID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZSkladiste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPRED = New DevExpress.XtraGrid.GridControl()
        Me.GVPRED = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPredID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPredDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPredDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPredPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPredSkladiste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOtacID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.chkObrnuto = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPRED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPRED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkObrnuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCFAZ
        '
        Me.GCFAZ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GCFAZ.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Location = New System.Drawing.Point(11, 12)
        Me.GCFAZ.MainView = Me.GVFAZ
        Me.GCFAZ.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Name = "GCFAZ"
        Me.GCFAZ.Size = New System.Drawing.Size(682, 214)
        Me.GCFAZ.TabIndex = 3
        Me.GCFAZ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFAZ})
        '
        'GVFAZ
        '
        Me.GVFAZ.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFAZID, Me.colFAZDOK, Me.colFAZDATDOK, Me.colFAZPARTNER, Me.colFAZSkladiste})
        Me.GVFAZ.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVFAZ.GridControl = Me.GCFAZ
        Me.GVFAZ.Name = "GVFAZ"
        Me.GVFAZ.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVFAZ.OptionsLayout.StoreAllOptions = True
        Me.GVFAZ.OptionsLayout.StoreAppearance = True
        Me.GVFAZ.OptionsNavigation.UseTabKey = False
        Me.GVFAZ.OptionsView.ShowAutoFilterRow = True
        Me.GVFAZ.OptionsView.ShowGroupPanel = False
        Me.GVFAZ.OptionsView.ShowIndicator = False
        Me.GVFAZ.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFAZID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFAZID
        '
        Me.colFAZID.Caption = "fazid"
        Me.colFAZID.FieldName = "RMZ_ID"
        Me.colFAZID.Name = "colFAZID"
        Me.colFAZID.OptionsColumn.AllowEdit = False
        Me.colFAZID.OptionsColumn.AllowFocus = False
        Me.colFAZID.OptionsColumn.FixedWidth = True
        Me.colFAZID.Width = 40
        '
        'colFAZDOK
        '
        Me.colFAZDOK.Caption = "dok"
        Me.colFAZDOK.FieldName = "RMZ_DOK"
        Me.colFAZDOK.Name = "colFAZDOK"
        Me.colFAZDOK.OptionsColumn.AllowEdit = False
        Me.colFAZDOK.OptionsColumn.AllowFocus = False
        Me.colFAZDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAZDOK.Visible = True
        Me.colFAZDOK.VisibleIndex = 0
        Me.colFAZDOK.Width = 83
        '
        'colFAZDATDOK
        '
        Me.colFAZDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colFAZDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAZDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAZDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAZDATDOK.Caption = "datdok"
        Me.colFAZDATDOK.FieldName = "RMZ_DATDOK"
        Me.colFAZDATDOK.Name = "colFAZDATDOK"
        Me.colFAZDATDOK.OptionsColumn.AllowEdit = False
        Me.colFAZDATDOK.OptionsColumn.AllowFocus = False
        Me.colFAZDATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAZDATDOK.Visible = True
        Me.colFAZDATDOK.VisibleIndex = 1
        Me.colFAZDATDOK.Width = 58
        '
        'colFAZPARTNER
        '
        Me.colFAZPARTNER.Caption = "partner"
        Me.colFAZPARTNER.FieldName = "RMZ_PARTNER"
        Me.colFAZPARTNER.Name = "colFAZPARTNER"
        Me.colFAZPARTNER.OptionsColumn.AllowEdit = False
        Me.colFAZPARTNER.OptionsColumn.AllowFocus = False
        Me.colFAZPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAZPARTNER.Visible = True
        Me.colFAZPARTNER.VisibleIndex = 2
        Me.colFAZPARTNER.Width = 120
        '
        'colFAZSkladiste
        '
        Me.colFAZSkladiste.Caption = "skladiste"
        Me.colFAZSkladiste.FieldName = "RMZ_SKLADISTE"
        Me.colFAZSkladiste.Name = "colFAZSkladiste"
        Me.colFAZSkladiste.OptionsColumn.AllowEdit = False
        Me.colFAZSkladiste.OptionsColumn.AllowFocus = False
        Me.colFAZSkladiste.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAZSkladiste.Visible = True
        Me.colFAZSkladiste.VisibleIndex = 3
        '
        'GCPRED
        '
        Me.GCPRED.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GCPRED.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCPRED.Location = New System.Drawing.Point(11, 232)
        Me.GCPRED.MainView = Me.GVPRED
        Me.GCPRED.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCPRED.Name = "GCPRED"
        Me.GCPRED.Size = New System.Drawing.Size(682, 224)
        Me.GCPRED.TabIndex = 4
        Me.GCPRED.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPRED})
        '
        'GVPRED
        '
        Me.GVPRED.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPredID, Me.colPredDOK, Me.colPredDatDok, Me.colPredPartner, Me.colPredSkladiste, Me.colOtacID})
        Me.GVPRED.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVPRED.GridControl = Me.GCPRED
        Me.GVPRED.Name = "GVPRED"
        Me.GVPRED.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPRED.OptionsLayout.StoreAllOptions = True
        Me.GVPRED.OptionsLayout.StoreAppearance = True
        Me.GVPRED.OptionsNavigation.UseTabKey = False
        Me.GVPRED.OptionsView.ShowAutoFilterRow = True
        Me.GVPRED.OptionsView.ShowGroupPanel = False
        Me.GVPRED.OptionsView.ShowIndicator = False
        Me.GVPRED.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPredID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPredID
        '
        Me.colPredID.Caption = "fazid"
        Me.colPredID.FieldName = "RMZ_ID"
        Me.colPredID.Name = "colPredID"
        Me.colPredID.OptionsColumn.AllowEdit = False
        Me.colPredID.OptionsColumn.AllowFocus = False
        Me.colPredID.OptionsColumn.FixedWidth = True
        Me.colPredID.Width = 40
        '
        'colPredDOK
        '
        Me.colPredDOK.Caption = "dok"
        Me.colPredDOK.FieldName = "RMZ_DOK"
        Me.colPredDOK.Name = "colPredDOK"
        Me.colPredDOK.OptionsColumn.AllowEdit = False
        Me.colPredDOK.OptionsColumn.AllowFocus = False
        Me.colPredDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPredDOK.Visible = True
        Me.colPredDOK.VisibleIndex = 0
        Me.colPredDOK.Width = 83
        '
        'colPredDatDok
        '
        Me.colPredDatDok.AppearanceCell.Options.UseTextOptions = True
        Me.colPredDatDok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPredDatDok.AppearanceHeader.Options.UseTextOptions = True
        Me.colPredDatDok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPredDatDok.Caption = "datdok"
        Me.colPredDatDok.FieldName = "RMZ_DATDOK"
        Me.colPredDatDok.Name = "colPredDatDok"
        Me.colPredDatDok.OptionsColumn.AllowEdit = False
        Me.colPredDatDok.OptionsColumn.AllowFocus = False
        Me.colPredDatDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPredDatDok.Visible = True
        Me.colPredDatDok.VisibleIndex = 1
        Me.colPredDatDok.Width = 58
        '
        'colPredPartner
        '
        Me.colPredPartner.Caption = "partner"
        Me.colPredPartner.FieldName = "RMZ_PARTNER"
        Me.colPredPartner.Name = "colPredPartner"
        Me.colPredPartner.OptionsColumn.AllowEdit = False
        Me.colPredPartner.OptionsColumn.AllowFocus = False
        Me.colPredPartner.Visible = True
        Me.colPredPartner.VisibleIndex = 2
        Me.colPredPartner.Width = 120
        '
        'colPredSkladiste
        '
        Me.colPredSkladiste.Caption = "skladiste"
        Me.colPredSkladiste.FieldName = "RMZ_SKLADISTE"
        Me.colPredSkladiste.Name = "colPredSkladiste"
        Me.colPredSkladiste.OptionsColumn.AllowEdit = False
        Me.colPredSkladiste.OptionsColumn.AllowFocus = False
        Me.colPredSkladiste.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPredSkladiste.Visible = True
        Me.colPredSkladiste.VisibleIndex = 3
        '
        'colOtacID
        '
        Me.colOtacID.Caption = "OTAC ID"
        Me.colOtacID.FieldName = "RMZ_OTAC_ID"
        Me.colOtacID.Name = "colOtacID"
        Me.colOtacID.OptionsColumn.AllowEdit = False
        Me.colOtacID.OptionsColumn.AllowFocus = False
        Me.colOtacID.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(11, 470)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "izlaz"
        '
        'chkObrnuto
        '
        Me.chkObrnuto.Location = New System.Drawing.Point(535, 479)
        Me.chkObrnuto.Name = "chkObrnuto"
        Me.chkObrnuto.Properties.Caption = "chkObrnuto"
        Me.chkObrnuto.Size = New System.Drawing.Size(157, 20)
        Me.chkObrnuto.TabIndex = 20
        '
        'FakturePredacuniKontrola
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(704, 514)
        Me.Controls.Add(Me.chkObrnuto)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCPRED)
        Me.Controls.Add(Me.GCFAZ)
        Me.IconOptions.Icon = CType(resources.GetObject("FakturePredacuniKontrola.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(706, 520)
        Me.Name = "FakturePredacuniKontrola"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FakturePredacuniKontrola"
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPRED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPRED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkObrnuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCFAZ As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVFAZ As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFAZID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZSkladiste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPRED As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPRED As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPredID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPredDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPredDatDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPredPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPredSkladiste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkObrnuto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colOtacID As DevExpress.XtraGrid.Columns.GridColumn
End Class
