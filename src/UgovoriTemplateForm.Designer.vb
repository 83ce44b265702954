<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UgovoriTemplateForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UgovoriTemplateForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje definirate sve Template za ugovore koje možete printati iz dokumenata."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 16)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 96)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUT_ID, Me.colUT_TIP, Me.colTIPNAZIV, Me.colUT_NAZIV, Me.colUT_DATUM_VRIJEME})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colUT_ID
        '
        Me.colUT_ID.Caption = "ID"
        Me.colUT_ID.FieldName = "UT_ID"
        Me.colUT_ID.Name = "colUT_ID"
        Me.colUT_ID.OptionsColumn.AllowEdit = False
        Me.colUT_ID.OptionsColumn.AllowFocus = False
        Me.colUT_ID.Width = 42
        '
        'colUT_TIP
        '
        Me.colUT_TIP.Caption = "vd"
        Me.colUT_TIP.FieldName = "UT_TIP"
        Me.colUT_TIP.Name = "colUT_TIP"
        Me.colUT_TIP.OptionsColumn.AllowEdit = False
        Me.colUT_TIP.OptionsColumn.AllowFocus = False
        Me.colUT_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUT_TIP.Width = 280
        '
        'colTIPNAZIV
        '
        Me.colTIPNAZIV.Caption = "tipnaziv"
        Me.colTIPNAZIV.FieldName = "TIPNAZIV"
        Me.colTIPNAZIV.Name = "colTIPNAZIV"
        Me.colTIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colTIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colTIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTIPNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colTIPNAZIV.Visible = True
        Me.colTIPNAZIV.VisibleIndex = 0
        Me.colTIPNAZIV.Width = 199
        '
        'colUT_NAZIV
        '
        Me.colUT_NAZIV.Caption = "naziv"
        Me.colUT_NAZIV.FieldName = "UT_NAZIV"
        Me.colUT_NAZIV.Name = "colUT_NAZIV"
        Me.colUT_NAZIV.OptionsColumn.AllowEdit = False
        Me.colUT_NAZIV.OptionsColumn.AllowFocus = False
        Me.colUT_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUT_NAZIV.Visible = True
        Me.colUT_NAZIV.VisibleIndex = 1
        Me.colUT_NAZIV.Width = 327
        '
        'colUT_DATUM_VRIJEME
        '
        Me.colUT_DATUM_VRIJEME.AppearanceCell.Options.UseTextOptions = True
        Me.colUT_DATUM_VRIJEME.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUT_DATUM_VRIJEME.AppearanceHeader.Options.UseTextOptions = True
        Me.colUT_DATUM_VRIJEME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUT_DATUM_VRIJEME.Caption = "datum"
        Me.colUT_DATUM_VRIJEME.DisplayFormat.FormatString = "d"
        Me.colUT_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUT_DATUM_VRIJEME.FieldName = "UT_DATUM_VRIJEME"
        Me.colUT_DATUM_VRIJEME.Name = "colUT_DATUM_VRIJEME"
        Me.colUT_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colUT_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colUT_DATUM_VRIJEME.OptionsColumn.FixedWidth = True
        Me.colUT_DATUM_VRIJEME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUT_DATUM_VRIJEME.Visible = True
        Me.colUT_DATUM_VRIJEME.VisibleIndex = 2
        Me.colUT_DATUM_VRIJEME.Width = 120
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(752, 87)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 4
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 45
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example d.o.o."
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
        'UgovoriTemplateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UgovoriTemplateForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UgovoriTemplateForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colTIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
