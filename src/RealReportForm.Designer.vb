Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealReportForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealReportForm))
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PivotGrid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colOBJEKAT = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colUGOVOR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZAKUPAC = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSTATUS = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVRSTADJELATNOSTI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colProstor = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colETAZA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOZNAKA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVRSTAIZVEDBE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMJESEC = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colUSLUGA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKOLICINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVPV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMPV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPUPUSTV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPOVRSINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colFAKTURNAPOVRSINA = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 540)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "otkazi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(803, 540)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "print"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(869, 15)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(26, 18)
        Me.cboOpcije.TabIndex = 58
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "EDI"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Export"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Export"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "Export"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.PivotGrid
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PivotGrid
        '
        Me.PivotGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGrid.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colOBJEKAT, Me.colUGOVOR, Me.colZAKUPAC, Me.colSTATUS, Me.colVRSTADJELATNOSTI, Me.colProstor, Me.colETAZA, Me.colOZNAKA, Me.colVRSTAIZVEDBE, Me.colMJESEC, Me.colGODINA, Me.colUSLUGA, Me.colKOLICINA, Me.colVPV, Me.colMPV, Me.colPUPUSTV, Me.colPOVRSINA, Me.colFAKTURNAPOVRSINA})
        Me.PivotGrid.Location = New System.Drawing.Point(12, 17)
        Me.PivotGrid.Name = "PivotGrid"
        Me.PivotGrid.OptionsCustomization.AllowFilterInCustomizationForm = True
        Me.PivotGrid.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotGrid.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotGrid.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotGrid.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotGrid.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotGrid.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGrid.Size = New System.Drawing.Size(883, 517)
        Me.PivotGrid.TabIndex = 71
        '
        'colOBJEKAT
        '
        Me.colOBJEKAT.AreaIndex = 0
        Me.colOBJEKAT.Caption = "objekat"
        Me.colOBJEKAT.FieldName = "OBJEKAT"
        Me.colOBJEKAT.Name = "colOBJEKAT"
        '
        'colUGOVOR
        '
        Me.colUGOVOR.AreaIndex = 1
        Me.colUGOVOR.Caption = "ugovor"
        Me.colUGOVOR.FieldName = "UGOVOR"
        Me.colUGOVOR.Name = "colUGOVOR"
        '
        'colZAKUPAC
        '
        Me.colZAKUPAC.AreaIndex = 2
        Me.colZAKUPAC.Caption = "zakupac"
        Me.colZAKUPAC.FieldName = "ZAKUPAC"
        Me.colZAKUPAC.Name = "colZAKUPAC"
        '
        'colSTATUS
        '
        Me.colSTATUS.AreaIndex = 3
        Me.colSTATUS.Caption = "status"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        '
        'colVRSTADJELATNOSTI
        '
        Me.colVRSTADJELATNOSTI.AreaIndex = 4
        Me.colVRSTADJELATNOSTI.Caption = "vrsta djerlatnosti"
        Me.colVRSTADJELATNOSTI.FieldName = "VRSTADJELATNOSTI"
        Me.colVRSTADJELATNOSTI.Name = "colVRSTADJELATNOSTI"
        '
        'colProstor
        '
        Me.colProstor.AreaIndex = 5
        Me.colProstor.Caption = "prostor"
        Me.colProstor.FieldName = "PROSTOR"
        Me.colProstor.Name = "colProstor"
        '
        'colETAZA
        '
        Me.colETAZA.AreaIndex = 6
        Me.colETAZA.Caption = "etaza"
        Me.colETAZA.FieldName = "ETAZA"
        Me.colETAZA.Name = "colETAZA"
        '
        'colOZNAKA
        '
        Me.colOZNAKA.AreaIndex = 7
        Me.colOZNAKA.Caption = "oznaka"
        Me.colOZNAKA.FieldName = "OZNAKA"
        Me.colOZNAKA.Name = "colOZNAKA"
        '
        'colVRSTAIZVEDBE
        '
        Me.colVRSTAIZVEDBE.AreaIndex = 8
        Me.colVRSTAIZVEDBE.Caption = "vrsta izvedbe"
        Me.colVRSTAIZVEDBE.FieldName = "VRSTAIZVEDBE"
        Me.colVRSTAIZVEDBE.Name = "colVRSTAIZVEDBE"
        '
        'colMJESEC
        '
        Me.colMJESEC.AreaIndex = 9
        Me.colMJESEC.Caption = "mjesec"
        Me.colMJESEC.FieldName = "MJESEC"
        Me.colMJESEC.Name = "colMJESEC"
        '
        'colGODINA
        '
        Me.colGODINA.AreaIndex = 10
        Me.colGODINA.Caption = "godina"
        Me.colGODINA.FieldName = "GODINA"
        Me.colGODINA.Name = "colGODINA"
        '
        'colUSLUGA
        '
        Me.colUSLUGA.AreaIndex = 11
        Me.colUSLUGA.Caption = "usluga"
        Me.colUSLUGA.FieldName = "USLUGA"
        Me.colUSLUGA.Name = "colUSLUGA"
        '
        'colKOLICINA
        '
        Me.colKOLICINA.AreaIndex = 12
        Me.colKOLICINA.Caption = "kolicina"
        Me.colKOLICINA.CellFormat.FormatString = "n2"
        Me.colKOLICINA.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOLICINA.FieldName = "KOLICINA"
        Me.colKOLICINA.Name = "colKOLICINA"
        '
        'colVPV
        '
        Me.colVPV.AreaIndex = 13
        Me.colVPV.Caption = "vpv"
        Me.colVPV.CellFormat.FormatString = "n2"
        Me.colVPV.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPV.FieldName = "VPV"
        Me.colVPV.Name = "colVPV"
        '
        'colMPV
        '
        Me.colMPV.AreaIndex = 14
        Me.colMPV.Caption = "mpv"
        Me.colMPV.CellFormat.FormatString = "n2"
        Me.colMPV.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        '
        'colPUPUSTV
        '
        Me.colPUPUSTV.AreaIndex = 15
        Me.colPUPUSTV.Caption = "popust v"
        Me.colPUPUSTV.CellFormat.FormatString = "n2"
        Me.colPUPUSTV.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPUPUSTV.FieldName = "POPUSTV"
        Me.colPUPUSTV.Name = "colPUPUSTV"
        '
        'colPOVRSINA
        '
        Me.colPOVRSINA.AreaIndex = 16
        Me.colPOVRSINA.Caption = "povrsina"
        Me.colPOVRSINA.CellFormat.FormatString = "n2"
        Me.colPOVRSINA.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOVRSINA.FieldName = "POVRSINA"
        Me.colPOVRSINA.Name = "colPOVRSINA"
        '
        'colFAKTURNAPOVRSINA
        '
        Me.colFAKTURNAPOVRSINA.AreaIndex = 17
        Me.colFAKTURNAPOVRSINA.Caption = "fakturna povrsina"
        Me.colFAKTURNAPOVRSINA.CellFormat.FormatString = "n2"
        Me.colFAKTURNAPOVRSINA.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFAKTURNAPOVRSINA.FieldName = "FAKTURNAPOVRSINA"
        Me.colFAKTURNAPOVRSINA.Name = "colFAKTURNAPOVRSINA"
        '
        'RealReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(911, 579)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PivotGrid)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(782, 518)
        Me.Name = "RealReportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealReportForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PivotGrid As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents colOBJEKAT As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colUGOVOR As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colZAKUPAC As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colSTATUS As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colVRSTADJELATNOSTI As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colProstor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colETAZA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colOZNAKA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colVRSTAIZVEDBE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colMJESEC As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colGODINA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colUSLUGA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colKOLICINA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colVPV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colMPV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPUPUSTV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPOVRSINA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colFAKTURNAPOVRSINA As DevExpress.XtraPivotGrid.PivotGridField
End Class
