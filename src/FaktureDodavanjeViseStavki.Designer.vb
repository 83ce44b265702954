<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureDodavanjeViseStavki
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
        Me.btnNastavi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNastavi
        '
        Me.btnNastavi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNastavi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNastavi.Location = New System.Drawing.Point(979, 520)
        Me.btnNastavi.Name = "btnNastavi"
        Me.btnNastavi.Size = New System.Drawing.Size(103, 32)
        Me.btnNastavi.TabIndex = 7
        Me.btnNastavi.Text = "btnNastavi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 520)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'GC
        '
        Me.GC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GC.Location = New System.Drawing.Point(12, 12)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(1070, 502)
        Me.GC.TabIndex = 6
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_SIFRA, Me.colART_NAZIV, Me.colART_JM, Me.colSKC_CIJENABEZ, Me.colSKC_CIJENASA, Me.colGrupa, Me.colKOLICINA, Me.colART_MARKA, Me.colART_RANG, Me.colART_ZAMJENSKI})
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GV.OptionsLayout.StoreAllOptions = True
        Me.GV.OptionsLayout.StoreAppearance = True
        Me.GV.OptionsNavigation.UseTabKey = False
        Me.GV.OptionsSelection.MultiSelect = True
        Me.GV.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.OptionsView.ShowIndicator = False
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.Caption = "sifra"
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 1
        Me.colART_SIFRA.Width = 45
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 75
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 150
        '
        'colART_JM
        '
        Me.colART_JM.AppearanceCell.Options.UseTextOptions = True
        Me.colART_JM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_JM.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_JM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_JM.Caption = "jm"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 3
        Me.colART_JM.Width = 50
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENABEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENABEZ.Caption = "vpc"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 4
        Me.colSKC_CIJENABEZ.Width = 72
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.Caption = "mpc"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 5
        Me.colSKC_CIJENASA.Width = 72
        '
        'colGrupa
        '
        Me.colGrupa.Caption = "grupa"
        Me.colGrupa.FieldName = "GRUPANAZIV"
        Me.colGrupa.Name = "colGrupa"
        Me.colGrupa.OptionsColumn.AllowEdit = False
        Me.colGrupa.OptionsColumn.AllowFocus = False
        Me.colGrupa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGrupa.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colGrupa.Visible = True
        Me.colGrupa.VisibleIndex = 6
        '
        'colKOLICINA
        '
        Me.colKOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOLICINA.Caption = "kolicina"
        Me.colKOLICINA.DisplayFormat.FormatString = "n2"
        Me.colKOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOLICINA.FieldName = "KOLICINA"
        Me.colKOLICINA.Name = "colKOLICINA"
        Me.colKOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKOLICINA.Visible = True
        Me.colKOLICINA.VisibleIndex = 10
        Me.colKOLICINA.Width = 83
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        Me.colART_MARKA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_MARKA.Visible = True
        Me.colART_MARKA.VisibleIndex = 7
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_RANG.Visible = True
        Me.colART_RANG.VisibleIndex = 8
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 9
        '
        'FaktureDodavanjeViseStavki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1094, 564)
        Me.Controls.Add(Me.btnNastavi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 570)
        Me.Name = "FaktureDodavanjeViseStavki"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureDodavanjeViseStavki"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnNastavi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOLICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn

End Class
