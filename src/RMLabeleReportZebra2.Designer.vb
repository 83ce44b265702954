<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReportZebra2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMLabeleReportZebra2))
        Dim Code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldHTML = New DevExpress.XtraReports.UI.XRRichText()
        Me.fldCode128 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.fldEAN13 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.fldHTML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldHTML, Me.fldCode128, Me.fldEAN13})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 239.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 5.0!
        Me.Detail.MultiColumn.ColumnWidth = 390.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldHTML
        '
        Me.fldHTML.CanGrow = False
        Me.fldHTML.Dpi = 254.0!
        Me.fldHTML.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldHTML.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.24479!)
        Me.fldHTML.Name = "fldHTML"
        Me.fldHTML.SerializableRtfString = resources.GetString("fldHTML.SerializableRtfString")
        Me.fldHTML.SizeF = New System.Drawing.SizeF(440.0!, 142.5104!)
        '
        'fldCode128
        '
        Me.fldCode128.AutoModule = True
        Me.fldCode128.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldCode128.Dpi = 254.0!
        Me.fldCode128.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 190.7552!)
        Me.fldCode128.Module = 5.08!
        Me.fldCode128.Name = "fldCode128"
        Me.fldCode128.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.fldCode128.ShowText = False
        Me.fldCode128.SizeF = New System.Drawing.SizeF(440.0!, 48.2448!)
        Me.fldCode128.StylePriority.UseBorders = False
        Me.fldCode128.Symbology = Code128Generator1
        Me.fldCode128.Text = "1-00002/18"
        '
        'fldEAN13
        '
        Me.fldEAN13.AutoModule = True
        Me.fldEAN13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldEAN13.Dpi = 254.0!
        Me.fldEAN13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldEAN13.Module = 5.08!
        Me.fldEAN13.Name = "fldEAN13"
        Me.fldEAN13.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.fldEAN13.ShowText = False
        Me.fldEAN13.SizeF = New System.Drawing.SizeF(440.0!, 48.24479!)
        Me.fldEAN13.StylePriority.UseBorders = False
        Me.fldEAN13.Symbology = EAN13Generator1
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RMLabeleReportZebra2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 580
        Me.PageWidth = 440
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapToGrid = False
        Me.Version = "15.2"
        CType(Me.fldHTML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents fldEAN13 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents fldCode128 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents fldHTML As DevExpress.XtraReports.UI.XRRichText
End Class
