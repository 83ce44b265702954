<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport4x9BD
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Visual Basic Printing Report Designer 
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Basic Printing Report Designer 
    'It can be modified using the Visual Basic Printing Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblGodProizv = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
    Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
    CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel10, Me.XrLabel11, Me.XrLabel2, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel18, Me.XrLabel19, Me.XrLabel17, Me.XrLabel20, Me.XrLabel22, Me.XrLabel23, Me.lblGodProizv, Me.XrLabel9, Me.XrLabel24})
    Me.Detail.HeightF = 118.0!
    Me.Detail.KeepTogether = True
    Me.Detail.MultiColumn.ColumnSpacing = 6.0!
    Me.Detail.MultiColumn.ColumnWidth = 192.0!
    Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
    Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrLabel3
    '
    Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel3.CanGrow = False
    Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
    Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(29.34548!, 9.999998!)
    Me.XrLabel3.Name = "XrLabel3"
    Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel3.SizeF = New System.Drawing.SizeF(143.9337!, 16.0!)
    Me.XrLabel3.StylePriority.UseBorders = False
    Me.XrLabel3.StylePriority.UseFont = False
    Me.XrLabel3.StylePriority.UsePadding = False
    Me.XrLabel3.Text = "XrLabel3"
    '
    'XrLabel10
    '
    Me.XrLabel10.CanGrow = False
    Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 65.99998!)
    Me.XrLabel10.Name = "XrLabel10"
    Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel10.SizeF = New System.Drawing.SizeF(54.9584!, 7.999996!)
    Me.XrLabel10.StylePriority.UseFont = False
    Me.XrLabel10.StylePriority.UsePadding = False
    Me.XrLabel10.Text = "Zemlja porijekla:"
    '
    'XrLabel11
    '
    Me.XrLabel11.CanGrow = False
    Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 34.0!)
    Me.XrLabel11.Name = "XrLabel11"
    Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel11.SizeF = New System.Drawing.SizeF(44.28133!, 8.0!)
    Me.XrLabel11.StylePriority.UseFont = False
    Me.XrLabel11.StylePriority.UsePadding = False
    Me.XrLabel11.Text = "Proizvođač:"
    '
    'XrLabel2
    '
    Me.XrLabel2.CanGrow = False
    Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_NAZIV")})
    Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(73.62684!, 34.0!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(80.64215!, 8.0!)
    Me.XrLabel2.StylePriority.UseFont = False
    Me.XrLabel2.StylePriority.UsePadding = False
    Me.XrLabel2.Text = "XrLabel2"
    '
    'XrLabel12
    '
    Me.XrLabel12.CanGrow = False
    Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_ADRESA")})
    Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 41.99999!)
    Me.XrLabel12.Name = "XrLabel12"
    Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel12.SizeF = New System.Drawing.SizeF(143.9338!, 8.0!)
    Me.XrLabel12.StylePriority.UseFont = False
    Me.XrLabel12.StylePriority.UsePadding = False
    Me.XrLabel12.Text = "XrLabel12"
    '
    'XrLabel13
    '
    Me.XrLabel13.CanGrow = False
    Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_GRAD")})
    Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(73.62684!, 50.0!)
    Me.XrLabel13.Name = "XrLabel13"
    Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel13.SizeF = New System.Drawing.SizeF(99.65266!, 8.0!)
    Me.XrLabel13.StylePriority.UseFont = False
    Me.XrLabel13.StylePriority.UsePadding = False
    Me.XrLabel13.Text = "XrLabel13"
    '
    'XrLabel14
    '
    Me.XrLabel14.CanGrow = False
    Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_TEL")})
    Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 57.99999!)
    Me.XrLabel14.Name = "XrLabel14"
    Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel14.SizeF = New System.Drawing.SizeF(76.82288!, 8.0!)
    Me.XrLabel14.StylePriority.UseFont = False
    Me.XrLabel14.StylePriority.UsePadding = False
    Me.XrLabel14.Text = "XrLabel14"
    '
    'XrLabel15
    '
    Me.XrLabel15.CanGrow = False
    Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_FAX")})
    Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(106.1684!, 57.99999!)
    Me.XrLabel15.Name = "XrLabel15"
    Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel15.SizeF = New System.Drawing.SizeF(67.11092!, 8.0!)
    Me.XrLabel15.StylePriority.UseFont = False
    Me.XrLabel15.StylePriority.UsePadding = False
    Me.XrLabel15.Text = "XrLabel15"
    '
    'XrLabel16
    '
    Me.XrLabel16.CanGrow = False
    Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_ZIP")})
    Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(29.34548!, 50.0!)
    Me.XrLabel16.Name = "XrLabel16"
    Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel16.SizeF = New System.Drawing.SizeF(44.28136!, 8.000008!)
    Me.XrLabel16.StylePriority.UseFont = False
    Me.XrLabel16.StylePriority.UsePadding = False
    Me.XrLabel16.Text = "XrLabel16"
    '
    'XrLabel18
    '
    Me.XrLabel18.CanGrow = False
    Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.DRZAVA_PORJEKLA")})
    Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(84.30392!, 65.99998!)
    Me.XrLabel18.Name = "XrLabel18"
    Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel18.SizeF = New System.Drawing.SizeF(88.97542!, 7.999996!)
    Me.XrLabel18.StylePriority.UseFont = False
    Me.XrLabel18.StylePriority.UsePadding = False
    Me.XrLabel18.Text = "XrLabel18"
    '
    'XrLabel19
    '
    Me.XrLabel19.CanGrow = False
    Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 73.99999!)
    Me.XrLabel19.Name = "XrLabel19"
    Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel19.SizeF = New System.Drawing.SizeF(32.82299!, 8.0!)
    Me.XrLabel19.StylePriority.UseFont = False
    Me.XrLabel19.StylePriority.UsePadding = False
    Me.XrLabel19.Text = "Uvoznik:"
    '
    'XrLabel17
    '
    Me.XrLabel17.CanGrow = False
    Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_NAZIV")})
    Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(62.1685!, 73.99999!)
    Me.XrLabel17.Name = "XrLabel17"
    Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel17.SizeF = New System.Drawing.SizeF(67.17694!, 8.000008!)
    Me.XrLabel17.StylePriority.UseFont = False
    Me.XrLabel17.StylePriority.UsePadding = False
    Me.XrLabel17.Text = "XrLabel17"
    '
    'XrLabel20
    '
    Me.XrLabel20.CanGrow = False
    Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_ADRESA")})
    Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 82.00002!)
    Me.XrLabel20.Name = "XrLabel20"
    Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel20.SizeF = New System.Drawing.SizeF(44.28133!, 8.0!)
    Me.XrLabel20.StylePriority.UseFont = False
    Me.XrLabel20.StylePriority.UsePadding = False
    Me.XrLabel20.Text = "XrLabel20"
    '
    'XrLabel22
    '
    Me.XrLabel22.CanGrow = False
    Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_GRAD")})
    Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(73.62684!, 82.00003!)
    Me.XrLabel22.Name = "XrLabel22"
    Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel22.SizeF = New System.Drawing.SizeF(99.65238!, 7.999992!)
    Me.XrLabel22.StylePriority.UseFont = False
    Me.XrLabel22.StylePriority.UsePadding = False
    Me.XrLabel22.Text = "XrLabel22"
    '
    'XrLabel23
    '
    Me.XrLabel23.CanGrow = False
    Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_ZIP")})
    Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 89.99999!)
    Me.XrLabel23.Name = "XrLabel23"
    Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.XrLabel23.SizeF = New System.Drawing.SizeF(143.9337!, 7.999992!)
    Me.XrLabel23.StylePriority.UseFont = False
    Me.XrLabel23.StylePriority.UsePadding = False
    Me.XrLabel23.Text = "XrLabel23"
    '
    'lblGodProizv
    '
    Me.lblGodProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.lblGodProizv.CanGrow = False
    Me.lblGodProizv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SERBR")})
    Me.lblGodProizv.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.lblGodProizv.LocationFloat = New DevExpress.Utils.PointFloat(154.269!, 34.0!)
    Me.lblGodProizv.Name = "lblGodProizv"
    Me.lblGodProizv.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.lblGodProizv.SizeF = New System.Drawing.SizeF(19.01026!, 8.0!)
    Me.lblGodProizv.StylePriority.UseBorders = False
    Me.lblGodProizv.StylePriority.UseFont = False
    Me.lblGodProizv.StylePriority.UsePadding = False
    Me.lblGodProizv.StylePriority.UseTextAlignment = False
    Me.lblGodProizv.Text = "lblGodProizv"
    Me.lblGodProizv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLabel9
    '
    Me.XrLabel9.CanGrow = False
    Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV2")})
    Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(29.34551!, 26.0!)
    Me.XrLabel9.Name = "XrLabel9"
    Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
    Me.XrLabel9.SizeF = New System.Drawing.SizeF(143.934!, 8.000008!)
    Me.XrLabel9.StylePriority.UseFont = False
    Me.XrLabel9.StylePriority.UsePadding = False
    Me.XrLabel9.Text = "XrLabel9"
    '
    'XrLabel24
    '
    Me.XrLabel24.CanGrow = False
    Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
    Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 5.0!)
    Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(129.3455!, 73.99999!)
    Me.XrLabel24.Name = "XrLabel24"
    Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel24.SizeF = New System.Drawing.SizeF(43.93378!, 8.000023!)
    Me.XrLabel24.StylePriority.UseFont = False
    Me.XrLabel24.Text = "XrLabel24"
    '
    'TopMarginBand1
    '
    Me.TopMarginBand1.HeightF = 48.0!
    Me.TopMarginBand1.Name = "TopMarginBand1"
    '
    'BottomMarginBand1
    '
    Me.BottomMarginBand1.HeightF = 40.0!
    Me.BottomMarginBand1.Name = "BottomMarginBand1"
    '
    'RmIzvjestaji1
    '
    Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
    Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'RMLabeleReport4x9BD
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
    Me.DataMember = "RobnoTablica"
    Me.DataSource = Me.RmIzvjestaji1
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Margins = New System.Drawing.Printing.Margins(20, 20, 48, 40)
    Me.PageHeight = 1169
    Me.PageWidth = 827
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Version = "15.2"
    CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodProizv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel

End Class
