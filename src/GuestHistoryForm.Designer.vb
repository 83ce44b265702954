<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GuestHistoryForm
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
        Me.components = New System.ComponentModel.Container()
        Me.GCGosti = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_P_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCHistory = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_POSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_ODBOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_DOBOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_TIPID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_KATEGORIJAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCGosti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCGosti
        '
        Me.GCGosti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCGosti.Location = New System.Drawing.Point(12, 12)
        Me.GCGosti.MainView = Me.GridView1
        Me.GCGosti.Name = "GCGosti"
        Me.GCGosti.Size = New System.Drawing.Size(237, 511)
        Me.GCGosti.TabIndex = 50
        Me.GCGosti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_P_SIFRA, Me.col_P_NAZIV})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GCGosti
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'col_P_SIFRA
        '
        Me.col_P_SIFRA.Caption = "sifra"
        Me.col_P_SIFRA.FieldName = "P_SIFRA"
        Me.col_P_SIFRA.Name = "col_P_SIFRA"
        Me.col_P_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_P_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_P_SIFRA.OptionsColumn.FixedWidth = True
        Me.col_P_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_P_SIFRA.Visible = True
        Me.col_P_SIFRA.VisibleIndex = 0
        Me.col_P_SIFRA.Width = 58
        '
        'col_P_NAZIV
        '
        Me.col_P_NAZIV.Caption = "naziv"
        Me.col_P_NAZIV.FieldName = "P_NAZIV"
        Me.col_P_NAZIV.Name = "col_P_NAZIV"
        Me.col_P_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_P_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_P_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_P_NAZIV.Visible = True
        Me.col_P_NAZIV.VisibleIndex = 1
        Me.col_P_NAZIV.Width = 177
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 529)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 52
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 529)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 51
        Me.btnPrintaj.Text = "Printaj"
        '
        'GCHistory
        '
        Me.GCHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCHistory.Location = New System.Drawing.Point(255, 12)
        Me.GCHistory.MainView = Me.GView
        Me.GCHistory.Name = "GCHistory"
        Me.GCHistory.Size = New System.Drawing.Size(525, 511)
        Me.GCHistory.TabIndex = 53
        Me.GCHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_POSS_ID, Me.col_POSS_ODBOR, Me.col_POSS_DOBOR, Me.col_SOB_BROJ, Me.col_SOB_TIPID, Me.col_SOB_KATEGORIJAID, Me.col_ART_SIFRA, Me.col_ART_NAZIV, Me.col_POSS_CIJENA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCHistory
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_POSS_ID
        '
        Me.col_POSS_ID.Caption = "id"
        Me.col_POSS_ID.FieldName = "POSS_ID"
        Me.col_POSS_ID.Name = "col_POSS_ID"
        Me.col_POSS_ID.OptionsColumn.AllowEdit = False
        Me.col_POSS_ID.OptionsColumn.AllowFocus = False
        Me.col_POSS_ID.OptionsColumn.FixedWidth = True
        Me.col_POSS_ID.Visible = True
        Me.col_POSS_ID.VisibleIndex = 0
        Me.col_POSS_ID.Width = 20
        '
        'col_POSS_ODBOR
        '
        Me.col_POSS_ODBOR.AppearanceCell.Options.UseTextOptions = True
        Me.col_POSS_ODBOR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_POSS_ODBOR.AppearanceHeader.Options.UseTextOptions = True
        Me.col_POSS_ODBOR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_POSS_ODBOR.Caption = "od bor"
        Me.col_POSS_ODBOR.FieldName = "POSS_ODBOR"
        Me.col_POSS_ODBOR.Name = "col_POSS_ODBOR"
        Me.col_POSS_ODBOR.OptionsColumn.AllowEdit = False
        Me.col_POSS_ODBOR.OptionsColumn.AllowFocus = False
        Me.col_POSS_ODBOR.Visible = True
        Me.col_POSS_ODBOR.VisibleIndex = 1
        Me.col_POSS_ODBOR.Width = 58
        '
        'col_POSS_DOBOR
        '
        Me.col_POSS_DOBOR.AppearanceCell.Options.UseTextOptions = True
        Me.col_POSS_DOBOR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_POSS_DOBOR.AppearanceHeader.Options.UseTextOptions = True
        Me.col_POSS_DOBOR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_POSS_DOBOR.Caption = "do bor"
        Me.col_POSS_DOBOR.FieldName = "POSS_DOBOR"
        Me.col_POSS_DOBOR.Name = "col_POSS_DOBOR"
        Me.col_POSS_DOBOR.OptionsColumn.AllowEdit = False
        Me.col_POSS_DOBOR.OptionsColumn.AllowFocus = False
        Me.col_POSS_DOBOR.Visible = True
        Me.col_POSS_DOBOR.VisibleIndex = 2
        Me.col_POSS_DOBOR.Width = 58
        '
        'col_SOB_BROJ
        '
        Me.col_SOB_BROJ.Caption = "broj sobe"
        Me.col_SOB_BROJ.FieldName = "SOB_BROJ"
        Me.col_SOB_BROJ.Name = "col_SOB_BROJ"
        Me.col_SOB_BROJ.OptionsColumn.AllowEdit = False
        Me.col_SOB_BROJ.OptionsColumn.AllowFocus = False
        Me.col_SOB_BROJ.Visible = True
        Me.col_SOB_BROJ.VisibleIndex = 3
        Me.col_SOB_BROJ.Width = 56
        '
        'col_SOB_TIPID
        '
        Me.col_SOB_TIPID.Caption = "tip"
        Me.col_SOB_TIPID.FieldName = "SOB_TIPID"
        Me.col_SOB_TIPID.Name = "col_SOB_TIPID"
        Me.col_SOB_TIPID.OptionsColumn.AllowEdit = False
        Me.col_SOB_TIPID.OptionsColumn.AllowFocus = False
        Me.col_SOB_TIPID.Visible = True
        Me.col_SOB_TIPID.VisibleIndex = 4
        Me.col_SOB_TIPID.Width = 56
        '
        'col_SOB_KATEGORIJAID
        '
        Me.col_SOB_KATEGORIJAID.Caption = "kat"
        Me.col_SOB_KATEGORIJAID.FieldName = "SOB_KATEGORIJAID"
        Me.col_SOB_KATEGORIJAID.Name = "col_SOB_KATEGORIJAID"
        Me.col_SOB_KATEGORIJAID.OptionsColumn.AllowEdit = False
        Me.col_SOB_KATEGORIJAID.OptionsColumn.AllowFocus = False
        Me.col_SOB_KATEGORIJAID.Visible = True
        Me.col_SOB_KATEGORIJAID.VisibleIndex = 5
        Me.col_SOB_KATEGORIJAID.Width = 56
        '
        'col_ART_SIFRA
        '
        Me.col_ART_SIFRA.Caption = "art sifra"
        Me.col_ART_SIFRA.FieldName = "ART_SIFRA"
        Me.col_ART_SIFRA.Name = "col_ART_SIFRA"
        Me.col_ART_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_ART_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_ART_SIFRA.Visible = True
        Me.col_ART_SIFRA.VisibleIndex = 6
        Me.col_ART_SIFRA.Width = 60
        '
        'col_ART_NAZIV
        '
        Me.col_ART_NAZIV.Caption = "naziv"
        Me.col_ART_NAZIV.FieldName = "ART_NAZIV"
        Me.col_ART_NAZIV.Name = "col_ART_NAZIV"
        Me.col_ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_ART_NAZIV.Visible = True
        Me.col_ART_NAZIV.VisibleIndex = 7
        Me.col_ART_NAZIV.Width = 57
        '
        'col_POSS_CIJENA
        '
        Me.col_POSS_CIJENA.Caption = "cijena"
        Me.col_POSS_CIJENA.DisplayFormat.FormatString = "N2"
        Me.col_POSS_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.col_POSS_CIJENA.FieldName = "POSS_CIJENA"
        Me.col_POSS_CIJENA.Name = "col_POSS_CIJENA"
        Me.col_POSS_CIJENA.OptionsColumn.AllowEdit = False
        Me.col_POSS_CIJENA.OptionsColumn.AllowFocus = False
        Me.col_POSS_CIJENA.Visible = True
        Me.col_POSS_CIJENA.VisibleIndex = 8
        Me.col_POSS_CIJENA.Width = 60
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(754, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(26, 18)
        Me.cboOpcije.TabIndex = 54
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sobe"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCHistory
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GuestHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCHistory)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCGosti)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "GuestHistoryForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GuestHistoryForm"
        CType(Me.GCGosti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCGosti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_P_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_P_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_POSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_ODBOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_DOBOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents col_SOB_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SOB_TIPID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SOB_KATEGORIJAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_CIJENA As DevExpress.XtraGrid.Columns.GridColumn

End Class
