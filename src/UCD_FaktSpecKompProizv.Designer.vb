<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCD_FaktSpecKompProizv
    Inherits DevExpress.XtraReports.UI.XtraReport

    'UserControl overrides dispose to clean up the component list.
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPivotGrid1 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.pivotGridField1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.pivotGridField2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.pivotGridField3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.pivotGridField4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.pivotGridField5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojFakture = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojOdobrenja = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid1})
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPivotGrid1
        '
        Me.XrPivotGrid1.DataMember = "EvidencijaMaterijala"
        Me.XrPivotGrid1.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.pivotGridField1, Me.pivotGridField2, Me.pivotGridField3, Me.pivotGridField4, Me.pivotGridField5})
        Me.XrPivotGrid1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPivotGrid1.Name = "XrPivotGrid1"
        Me.XrPivotGrid1.OptionsPrint.FilterSeparatorBarPadding = 3
        Me.XrPivotGrid1.SizeF = New System.Drawing.SizeF(427.5!, 50.0!)
        '
        'pivotGridField1
        '
        Me.pivotGridField1.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea
        Me.pivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.pivotGridField1.AreaIndex = 0
        Me.pivotGridField1.FieldName = "CT"
        Me.pivotGridField1.Name = "pivotGridField1"
        '
        'pivotGridField2
        '
        Me.pivotGridField2.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea
        Me.pivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.pivotGridField2.AreaIndex = 1
        Me.pivotGridField2.FieldName = "CTNAZIV"
        Me.pivotGridField2.Name = "pivotGridField2"
        '
        'pivotGridField3
        '
        Me.pivotGridField3.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea
        Me.pivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.pivotGridField3.AreaIndex = 2
        Me.pivotGridField3.FieldName = "JM"
        Me.pivotGridField3.Name = "pivotGridField3"
        '
        'pivotGridField4
        '
        Me.pivotGridField4.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea
        Me.pivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.pivotGridField4.AreaIndex = 0
        Me.pivotGridField4.FieldName = "ULAZ"
        Me.pivotGridField4.Name = "pivotGridField4"
        '
        'pivotGridField5
        '
        Me.pivotGridField5.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea
        Me.pivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.pivotGridField5.AreaIndex = 0
        Me.pivotGridField5.FieldName = "FAKTURA"
        Me.pivotGridField5.Name = "pivotGridField5"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16, Me.lblBrojFakture, Me.lblBrojOdobrenja, Me.txtMojaFirma})
        Me.PageHeader.Expanded = False
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(289.5833!, 67.00001!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(510.4167!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "SPECIFIKACIJA KOMPENZIRAJUĆIH PROIZVODA"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblBrojFakture
        '
        Me.lblBrojFakture.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBrojFakture.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 52.25!)
        Me.lblBrojFakture.Name = "lblBrojFakture"
        Me.lblBrojFakture.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojFakture.SizeF = New System.Drawing.SizeF(289.5833!, 21.0!)
        Me.lblBrojFakture.StylePriority.UseFont = False
        Me.lblBrojFakture.Text = "Br. Izv. Fakture i datum:"
        '
        'lblBrojOdobrenja
        '
        Me.lblBrojOdobrenja.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBrojOdobrenja.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.25!)
        Me.lblBrojOdobrenja.Name = "lblBrojOdobrenja"
        Me.lblBrojOdobrenja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojOdobrenja.SizeF = New System.Drawing.SizeF(289.5834!, 21.0!)
        Me.lblBrojOdobrenja.StylePriority.UseFont = False
        Me.lblBrojOdobrenja.Text = "BROJ ODOBRENJA:"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(732.2178!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'UCD_FaktSpecKompProizv
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.DataMember = "EvidencijaMaterijala"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As Global.DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As Global.DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As Global.DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents PageHeader As Global.DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents txtMojaFirma As Global.DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojOdobrenja As Global.DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojFakture As Global.DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As Global.DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPivotGrid1 As Global.DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents pivotGridField1 As Global.DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents pivotGridField2 As Global.DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents pivotGridField3 As Global.DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents pivotGridField4 As Global.DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents pivotGridField5 As Global.DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
End Class
