<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureInvRazlike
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureInvRazlike))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLoad = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GControl.Location = New System.Drawing.Point(14, 15)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(988, 591)
        Me.GControl.TabIndex = 18
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRA, Me.colNAZIV, Me.colJM, Me.colGrupa, Me.colKStanje, Me.colNStanje})
        Me.GView.DetailHeight = 431
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupedColumns = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSIFRA
        '
        Me.colSIFRA.Caption = "sifra"
        Me.colSIFRA.FieldName = "ART_SIFRA"
        Me.colSIFRA.MinWidth = 23
        Me.colSIFRA.Name = "colSIFRA"
        Me.colSIFRA.OptionsColumn.AllowEdit = False
        Me.colSIFRA.OptionsColumn.AllowFocus = False
        Me.colSIFRA.Visible = True
        Me.colSIFRA.VisibleIndex = 0
        Me.colSIFRA.Width = 70
        '
        'colNAZIV
        '
        Me.colNAZIV.Caption = "naziv"
        Me.colNAZIV.FieldName = "ART_NAZIV"
        Me.colNAZIV.MinWidth = 23
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        Me.colNAZIV.Width = 105
        '
        'colJM
        '
        Me.colJM.Caption = "jm"
        Me.colJM.FieldName = "ART_JM"
        Me.colJM.MinWidth = 23
        Me.colJM.Name = "colJM"
        Me.colJM.OptionsColumn.AllowEdit = False
        Me.colJM.OptionsColumn.AllowFocus = False
        Me.colJM.Visible = True
        Me.colJM.VisibleIndex = 2
        Me.colJM.Width = 35
        '
        'colGrupa
        '
        Me.colGrupa.Caption = "grupa"
        Me.colGrupa.FieldName = "AGP_NAZIV"
        Me.colGrupa.MinWidth = 23
        Me.colGrupa.Name = "colGrupa"
        Me.colGrupa.OptionsColumn.AllowEdit = False
        Me.colGrupa.OptionsColumn.AllowFocus = False
        Me.colGrupa.Visible = True
        Me.colGrupa.VisibleIndex = 3
        Me.colGrupa.Width = 87
        '
        'colKStanje
        '
        Me.colKStanje.AppearanceCell.Options.UseTextOptions = True
        Me.colKStanje.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colKStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKStanje.Caption = "kstanje"
        Me.colKStanje.DisplayFormat.FormatString = "n6"
        Me.colKStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKStanje.FieldName = "KSTANJE"
        Me.colKStanje.MinWidth = 23
        Me.colKStanje.Name = "colKStanje"
        Me.colKStanje.OptionsColumn.AllowEdit = False
        Me.colKStanje.OptionsColumn.AllowFocus = False
        Me.colKStanje.Visible = True
        Me.colKStanje.VisibleIndex = 4
        Me.colKStanje.Width = 70
        '
        'colNStanje
        '
        Me.colNStanje.AppearanceCell.Options.UseTextOptions = True
        Me.colNStanje.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colNStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNStanje.Caption = "nstanje"
        Me.colNStanje.DisplayFormat.FormatString = "n2"
        Me.colNStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNStanje.FieldName = "NSTANJE"
        Me.colNStanje.MinWidth = 23
        Me.colNStanje.Name = "colNStanje"
        Me.colNStanje.Visible = True
        Me.colNStanje.VisibleIndex = 5
        Me.colNStanje.Width = 70
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(14, 619)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 39)
        Me.btnIzlaz.TabIndex = 21
        Me.btnIzlaz.Text = "IzlaZ"
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(890, 619)
        Me.btnKreiraj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(112, 39)
        Me.btnKreiraj.TabIndex = 20
        Me.btnKreiraj.Text = "kreiraj"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.ImageOptions.Image = CType(resources.GetObject("btnSnimi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimi.Location = New System.Drawing.Point(177, 619)
        Me.btnSnimi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(39, 39)
        Me.btnSnimi.TabIndex = 22
        Me.btnSnimi.Text = "btnSnimi"
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoad.Appearance.Options.UseTextOptions = True
        Me.btnLoad.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnLoad.ImageOptions.Image = CType(resources.GetObject("btnLoad.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoad.Location = New System.Drawing.Point(132, 619)
        Me.btnLoad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(39, 39)
        Me.btnLoad.TabIndex = 22
        Me.btnLoad.Text = "btnLoad"
        '
        'FaktureInvRazlike
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 673)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaktureInvRazlike"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureInvRazlike"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKStanje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNStanje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colGrupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton 'Snimi podatke u XML
    Friend WithEvents btnLoad As DevExpress.XtraEditors.SimpleButton 'Load podatke od XML
End Class
