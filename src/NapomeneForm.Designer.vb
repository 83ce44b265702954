<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NapomeneForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NapomeneForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNAP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAP_TEXT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAP_RN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAP_PREDRN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAP_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceNAPPREDRN = New DevExpress.XtraEditors.CheckEdit()
        Me.ceNAPRN = New DevExpress.XtraEditors.CheckEdit()
        Me.ceNAP_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNAP_TEXT = New DevExpress.XtraEditors.LabelControl()
        Me.txtNAP_TEXT = New DevExpress.XtraEditors.MemoEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceNAPPREDRN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNAPRN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNAP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNAP_TEXT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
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
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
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
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 95)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 11
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNAP_ID, Me.colNAP_TEXT, Me.colNAP_RN, Me.colNAP_PREDRN, Me.colNAP_Aktivno, Me.coldatum_vrijeme})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colNAP_ID
        '
        Me.colNAP_ID.FieldName = "NAP_ID"
        Me.colNAP_ID.Name = "colNAP_ID"
        Me.colNAP_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNAP_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAP_ID.Width = 20
        '
        'colNAP_TEXT
        '
        Me.colNAP_TEXT.FieldName = "NAP_TEXT"
        Me.colNAP_TEXT.Name = "colNAP_TEXT"
        Me.colNAP_TEXT.OptionsColumn.AllowEdit = False
        Me.colNAP_TEXT.OptionsColumn.AllowFocus = False
        Me.colNAP_TEXT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAP_TEXT.Visible = True
        Me.colNAP_TEXT.VisibleIndex = 0
        Me.colNAP_TEXT.Width = 493
        '
        'colNAP_RN
        '
        Me.colNAP_RN.FieldName = "NAP_RN"
        Me.colNAP_RN.Name = "colNAP_RN"
        Me.colNAP_RN.OptionsColumn.AllowEdit = False
        Me.colNAP_RN.OptionsColumn.AllowFocus = False
        '
        'colNAP_PREDRN
        '
        Me.colNAP_PREDRN.FieldName = "NAP_PREDRN"
        Me.colNAP_PREDRN.Name = "colNAP_PREDRN"
        Me.colNAP_PREDRN.OptionsColumn.AllowEdit = False
        Me.colNAP_PREDRN.OptionsColumn.AllowFocus = False
        '
        'colNAP_Aktivno
        '
        Me.colNAP_Aktivno.FieldName = "NAP_AKTIVNO"
        Me.colNAP_Aktivno.Name = "colNAP_Aktivno"
        Me.colNAP_Aktivno.OptionsColumn.AllowEdit = False
        Me.colNAP_Aktivno.OptionsColumn.AllowFocus = False
        Me.colNAP_Aktivno.Width = 91
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "datum_vrijeme"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(708, 150)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 12
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.ceNAPPREDRN)
        Me.xTP1.Controls.Add(Me.ceNAPRN)
        Me.xTP1.Controls.Add(Me.ceNAP_Aktivno)
        Me.xTP1.Controls.Add(Me.lblNAP_TEXT)
        Me.xTP1.Controls.Add(Me.txtNAP_TEXT)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'ceNAPPREDRN
        '
        Me.ceNAPPREDRN.Location = New System.Drawing.Point(69, 244)
        Me.ceNAPPREDRN.Name = "ceNAPPREDRN"
        Me.ceNAPPREDRN.Properties.Caption = "ceNAPPREDRN"
        Me.ceNAPPREDRN.Size = New System.Drawing.Size(444, 20)
        Me.ceNAPPREDRN.TabIndex = 3
        '
        'ceNAPRN
        '
        Me.ceNAPRN.Location = New System.Drawing.Point(69, 213)
        Me.ceNAPRN.Name = "ceNAPRN"
        Me.ceNAPRN.Properties.Caption = "ceNAPRN"
        Me.ceNAPRN.Size = New System.Drawing.Size(464, 20)
        Me.ceNAPRN.TabIndex = 2
        '
        'ceNAP_Aktivno
        '
        Me.ceNAP_Aktivno.Location = New System.Drawing.Point(69, 275)
        Me.ceNAP_Aktivno.Name = "ceNAP_Aktivno"
        Me.ceNAP_Aktivno.Properties.Caption = "ceNAP_Aktivno"
        Me.ceNAP_Aktivno.Size = New System.Drawing.Size(444, 20)
        Me.ceNAP_Aktivno.TabIndex = 4
        '
        'lblNAP_TEXT
        '
        Me.lblNAP_TEXT.Location = New System.Drawing.Point(68, 50)
        Me.lblNAP_TEXT.Name = "lblNAP_TEXT"
        Me.lblNAP_TEXT.Size = New System.Drawing.Size(60, 13)
        Me.lblNAP_TEXT.TabIndex = 2
        Me.lblNAP_TEXT.Text = "lblNAP_TEXT"
        '
        'txtNAP_TEXT
        '
        Me.txtNAP_TEXT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNAP_TEXT.Location = New System.Drawing.Point(68, 69)
        Me.txtNAP_TEXT.Name = "txtNAP_TEXT"
        Me.txtNAP_TEXT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNAP_TEXT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNAP_TEXT.Properties.MaxLength = 1000
        Me.txtNAP_TEXT.Size = New System.Drawing.Size(536, 136)
        Me.txtNAP_TEXT.TabIndex = 1
        Me.txtNAP_TEXT.TabStop = False
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 92)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 13
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Napomene"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Contoso Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Napomene"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Napomene"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Napomene"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Napomene"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'NapomeneForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("NapomeneForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "NapomeneForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NapomeneForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceNAPPREDRN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNAPRN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNAP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNAP_TEXT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNAP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAP_TEXT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAP_RN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAP_PREDRN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAP_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceNAPPREDRN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceNAPRN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceNAP_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNAP_TEXT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents txtNAP_TEXT As DevExpress.XtraEditors.MemoEdit
End Class
