<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMVrstaDokumentaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMVrstaDokumentaForm))
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIzlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkladiste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.lblVD = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaDokumenta = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.ImageOptions.Image = CType(resources.GetObject("btnExport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExport.Location = New System.Drawing.Point(755, 519)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 18
        Me.btnExport.Text = "export"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(857, 519)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = "print"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.ImageOptions.Image = CType(resources.GetObject("btnIzlaz.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 519)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "zlaz"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(12, 80)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(941, 420)
        Me.GControl.TabIndex = 17
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDOK, Me.colDATUM, Me.colBARKOD, Me.colSifra, Me.colNaziv, Me.colUlaz, Me.colIzlaz, Me.colVPC, Me.colNC, Me.colMPC, Me.colSkladiste, Me.colPartner})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDOK, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colDOK
        '
        Me.colDOK.Caption = "dok"
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsColumn.FixedWidth = True
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 0
        Me.colDOK.Width = 100
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "datum"
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.OptionsColumn.AllowEdit = False
        Me.colDATUM.OptionsColumn.AllowFocus = False
        Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 1
        Me.colDATUM.Width = 100
        '
        'colBARKOD
        '
        Me.colBARKOD.Caption = "barkod"
        Me.colBARKOD.FieldName = "BARKOD"
        Me.colBARKOD.Name = "colBARKOD"
        Me.colBARKOD.OptionsColumn.AllowEdit = False
        Me.colBARKOD.OptionsColumn.AllowFocus = False
        Me.colBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colBARKOD.Visible = True
        Me.colBARKOD.VisibleIndex = 2
        Me.colBARKOD.Width = 100
        '
        'colSifra
        '
        Me.colSifra.Caption = "sifra"
        Me.colSifra.FieldName = "SIFRA"
        Me.colSifra.Name = "colSifra"
        Me.colSifra.OptionsColumn.AllowEdit = False
        Me.colSifra.OptionsColumn.AllowFocus = False
        Me.colSifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSifra.Visible = True
        Me.colSifra.VisibleIndex = 3
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "naziv"
        Me.colNaziv.FieldName = "NAZIV"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 4
        Me.colNaziv.Width = 311
        '
        'colUlaz
        '
        Me.colUlaz.AppearanceCell.Options.UseTextOptions = True
        Me.colUlaz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colUlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlaz.Caption = "ulaz"
        Me.colUlaz.DisplayFormat.FormatString = "n2"
        Me.colUlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUlaz.FieldName = "ULAZ"
        Me.colUlaz.Name = "colUlaz"
        Me.colUlaz.OptionsColumn.AllowEdit = False
        Me.colUlaz.OptionsColumn.AllowFocus = False
        Me.colUlaz.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUlaz.Visible = True
        Me.colUlaz.VisibleIndex = 5
        '
        'colIzlaz
        '
        Me.colIzlaz.AppearanceCell.Options.UseTextOptions = True
        Me.colIzlaz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIzlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colIzlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIzlaz.Caption = "izlaz"
        Me.colIzlaz.DisplayFormat.FormatString = "n2"
        Me.colIzlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIzlaz.FieldName = "IZLAZ"
        Me.colIzlaz.Name = "colIzlaz"
        Me.colIzlaz.OptionsColumn.AllowEdit = False
        Me.colIzlaz.OptionsColumn.AllowFocus = False
        Me.colIzlaz.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIzlaz.Visible = True
        Me.colIzlaz.VisibleIndex = 6
        '
        'colVPC
        '
        Me.colVPC.AppearanceCell.Options.UseTextOptions = True
        Me.colVPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.Caption = "vpc"
        Me.colVPC.DisplayFormat.FormatString = "n2"
        Me.colVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPC.FieldName = "VPC"
        Me.colVPC.Name = "colVPC"
        Me.colVPC.OptionsColumn.AllowEdit = False
        Me.colVPC.OptionsColumn.AllowFocus = False
        Me.colVPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVPC.Visible = True
        Me.colVPC.VisibleIndex = 7
        '
        'colNC
        '
        Me.colNC.AppearanceCell.Options.UseTextOptions = True
        Me.colNC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.Caption = "nc"
        Me.colNC.DisplayFormat.FormatString = "n2"
        Me.colNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNC.FieldName = "NC"
        Me.colNC.Name = "colNC"
        Me.colNC.OptionsColumn.AllowEdit = False
        Me.colNC.OptionsColumn.AllowFocus = False
        Me.colNC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNC.Visible = True
        Me.colNC.VisibleIndex = 8
        '
        'colMPC
        '
        Me.colMPC.AppearanceCell.Options.UseTextOptions = True
        Me.colMPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPC.Caption = "mpc"
        Me.colMPC.DisplayFormat.FormatString = "n2"
        Me.colMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPC.FieldName = "MPC"
        Me.colMPC.Name = "colMPC"
        Me.colMPC.OptionsColumn.AllowEdit = False
        Me.colMPC.OptionsColumn.AllowFocus = False
        Me.colMPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMPC.Visible = True
        Me.colMPC.VisibleIndex = 9
        '
        'colSkladiste
        '
        Me.colSkladiste.AppearanceCell.Options.UseTextOptions = True
        Me.colSkladiste.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSkladiste.AppearanceHeader.Options.UseTextOptions = True
        Me.colSkladiste.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSkladiste.Caption = "skladiste"
        Me.colSkladiste.FieldName = "SKLADISTE"
        Me.colSkladiste.Name = "colSkladiste"
        Me.colSkladiste.OptionsColumn.AllowEdit = False
        Me.colSkladiste.OptionsColumn.AllowFocus = False
        Me.colSkladiste.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSkladiste.Visible = True
        Me.colSkladiste.VisibleIndex = 10
        '
        'colPartner
        '
        Me.colPartner.Caption = "partner"
        Me.colPartner.FieldName = "PARTNER"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 11
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
        Me.btnOsvjezi.Location = New System.Drawing.Point(889, 10)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(64, 64)
        Me.btnOsvjezi.TabIndex = 16
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'lblVD
        '
        Me.lblVD.Location = New System.Drawing.Point(12, 36)
        Me.lblVD.Name = "lblVD"
        Me.lblVD.Size = New System.Drawing.Size(23, 13)
        Me.lblVD.TabIndex = 21
        Me.lblVD.Text = "lblVD"
        '
        'cboVrstaDokumenta
        '
        Me.cboVrstaDokumenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrstaDokumenta.EnterMoveNextControl = True
        Me.cboVrstaDokumenta.Location = New System.Drawing.Point(112, 33)
        Me.cboVrstaDokumenta.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboVrstaDokumenta.Name = "cboVrstaDokumenta"
        Me.cboVrstaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaDokumenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaDokumenta.Properties.DropDownRows = 24
        Me.cboVrstaDokumenta.Properties.NullText = ""
        Me.cboVrstaDokumenta.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cboVrstaDokumenta.Properties.ShowFooter = False
        Me.cboVrstaDokumenta.Properties.ShowHeader = False
        Me.cboVrstaDokumenta.Size = New System.Drawing.Size(446, 20)
        Me.cboVrstaDokumenta.TabIndex = 22
        '
        'CRMVrstaDokumentaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 561)
        Me.Controls.Add(Me.cboVrstaDokumenta)
        Me.Controls.Add(Me.lblVD)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMVrstaDokumentaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMVrstaDokumentaForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIzlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkladiste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblVD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrstaDokumenta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNC As DevExpress.XtraGrid.Columns.GridColumn
End Class
