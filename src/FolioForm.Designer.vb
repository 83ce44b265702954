<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FolioForm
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
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCClanovi = New DevExpress.XtraEditors.GroupControl()
        Me.rbIstaGrupa = New DevExpress.XtraEditors.CheckEdit()
        Me.rbIstaSoba = New DevExpress.XtraEditors.CheckEdit()
        Me.rbSamoMene = New DevExpress.XtraEditors.CheckEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.RichTextBoxLink1 = New DevExpress.XtraPrintingLinks.RichTextBoxLink()
        Me.txtFolio = New System.Windows.Forms.RichTextBox()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCClanovi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCClanovi.SuspendLayout()
        CType(Me.rbIstaGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbIstaSoba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbSamoMene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(237, 500)
        Me.GCC.TabIndex = 51
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKONTO, Me.colNAZIV})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colKONTO
        '
        Me.colKONTO.FieldName = "KONTO"
        Me.colKONTO.Name = "colKONTO"
        Me.colKONTO.OptionsColumn.AllowEdit = False
        Me.colKONTO.OptionsColumn.AllowFocus = False
        Me.colKONTO.OptionsColumn.FixedWidth = True
        Me.colKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKONTO.Visible = True
        Me.colKONTO.VisibleIndex = 0
        Me.colKONTO.Width = 58
        '
        'colNAZIV
        '
        Me.colNAZIV.FieldName = "NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        Me.colNAZIV.Width = 177
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 54
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 518)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 53
        Me.btnPrintaj.Text = "Printaj"
        '
        'GCClanovi
        '
        Me.GCClanovi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCClanovi.Controls.Add(Me.rbIstaGrupa)
        Me.GCClanovi.Controls.Add(Me.rbIstaSoba)
        Me.GCClanovi.Controls.Add(Me.rbSamoMene)
        Me.GCClanovi.Location = New System.Drawing.Point(255, 12)
        Me.GCClanovi.Name = "GCClanovi"
        Me.GCClanovi.Size = New System.Drawing.Size(496, 70)
        Me.GCClanovi.TabIndex = 64
        Me.GCClanovi.Text = "GroupControl2"
        '
        'rbIstaGrupa
        '
        Me.rbIstaGrupa.Location = New System.Drawing.Point(364, 36)
        Me.rbIstaGrupa.Name = "rbIstaGrupa"
        Me.rbIstaGrupa.Properties.Caption = "rbIstaGrupa"
        Me.rbIstaGrupa.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbIstaGrupa.Properties.FullFocusRect = True
        Me.rbIstaGrupa.Properties.RadioGroupIndex = 0
        Me.rbIstaGrupa.Size = New System.Drawing.Size(110, 22)
        Me.rbIstaGrupa.TabIndex = 2
        Me.rbIstaGrupa.TabStop = False
        '
        'rbIstaSoba
        '
        Me.rbIstaSoba.Location = New System.Drawing.Point(199, 36)
        Me.rbIstaSoba.Name = "rbIstaSoba"
        Me.rbIstaSoba.Properties.Caption = "rbIstaSoba"
        Me.rbIstaSoba.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbIstaSoba.Properties.FullFocusRect = True
        Me.rbIstaSoba.Properties.RadioGroupIndex = 0
        Me.rbIstaSoba.Size = New System.Drawing.Size(110, 22)
        Me.rbIstaSoba.TabIndex = 1
        Me.rbIstaSoba.TabStop = False
        '
        'rbSamoMene
        '
        Me.rbSamoMene.EditValue = True
        Me.rbSamoMene.Location = New System.Drawing.Point(5, 36)
        Me.rbSamoMene.Name = "rbSamoMene"
        Me.rbSamoMene.Properties.Caption = "rbSamoMene"
        Me.rbSamoMene.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbSamoMene.Properties.FullFocusRect = True
        Me.rbSamoMene.Properties.RadioGroupIndex = 0
        Me.rbSamoMene.Size = New System.Drawing.Size(110, 22)
        Me.rbSamoMene.TabIndex = 0
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(744, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(28, 18)
        Me.cboOpcije.TabIndex = 66
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sobe"
        Me.PrintGControl.Links.AddRange(New Object() {Me.RichTextBoxLink1})
        '
        'RichTextBoxLink1
        '
        Me.RichTextBoxLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.RichTextBoxLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.RichTextBoxLink1.PrintingSystemBase = Me.PrintGControl
        Me.RichTextBoxLink1.RichTextBox = Me.txtFolio
        '
        'txtFolio
        '
        Me.txtFolio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFolio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFolio.Location = New System.Drawing.Point(255, 88)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(517, 424)
        Me.txtFolio.TabIndex = 68
        Me.txtFolio.Text = ""
        '
        'FolioForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.GCClanovi)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCC)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "FolioForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FolioForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCClanovi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCClanovi.ResumeLayout(False)
        CType(Me.rbIstaGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbIstaSoba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbSamoMene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCClanovi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rbIstaGrupa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbIstaSoba As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbSamoMene As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents RichTextBoxLink1 As DevExpress.XtraPrintingLinks.RichTextBoxLink
    Friend WithEvents txtFolio As System.Windows.Forms.RichTextBox
End Class
