<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport3x8F
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPakovanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFirma, Me.XrLabel5, Me.XrLabel4, Me.XrPanel1})
        Me.Detail.HeightF = 271.25!
        Me.Detail.MultiColumn.ColumnSpacing = 4.0!
        Me.Detail.MultiColumn.ColumnWidth = 242.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel1.CanGrow = False
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTKM, Me.lblKM, Me.fldVPC, Me.fldMPC, Me.XrLabel6, Me.fldPakovanje, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 126.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(240.3333!, 126.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblTKM
        '
        Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 64.99999!)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblTKM.SizeF = New System.Drawing.SizeF(108.0834!, 15.00001!)
        Me.lblTKM.StylePriority.UseBorders = False
        Me.lblTKM.StylePriority.UsePadding = False
        Me.lblTKM.StylePriority.UseTextAlignment = False
        Me.lblTKM.Text = "lblTKM"
        Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKM
        '
        Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblKM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 104.0!)
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(108.0833!, 21.0!)
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldVPC
        '
        Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC", "{0:n2}")})
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 64.99999!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(131.2499!, 15.0!)
        Me.fldVPC.StylePriority.UseBorders = False
        Me.fldVPC.StylePriority.UsePadding = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "fldVPC"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMPC
        '
        Me.fldMPC.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 80.0!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(131.2499!, 45.0!)
        Me.fldMPC.StylePriority.UseBorders = False
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UsePadding = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(62.72915!, 80.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(46.35418!, 24.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldPakovanje
        '
        Me.fldPakovanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.fldPakovanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_PAKOVANJE", "{0:n1}")})
        Me.fldPakovanje.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 80.0!)
        Me.fldPakovanje.Name = "fldPakovanje"
        Me.fldPakovanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPakovanje.SizeF = New System.Drawing.SizeF(61.72915!, 24.0!)
        Me.fldPakovanje.StylePriority.UseBorders = False
        Me.fldPakovanje.StylePriority.UseTextAlignment = False
        Me.fldPakovanje.Text = "fldPakovanje"
        Me.fldPakovanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 25.00002!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(239.3333!, 39.99998!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 0.999999!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(131.2499!, 24.00001!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Ulaz: [RMZ_DOK]"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 0.999999!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(108.0834!, 24.00001!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 44.0!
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
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(15.37496!, 11.625!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(224.9583!, 4.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(15.37496!, 11.625!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFirma
        '
        Me.lblFirma.Angle = 180.0!
        Me.lblFirma.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblFirma.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFirma.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 43.75!)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirma.SizeF = New System.Drawing.SizeF(215.375!, 58.50001!)
        Me.lblFirma.StylePriority.UseBorderDashStyle = False
        Me.lblFirma.StylePriority.UseBorders = False
        Me.lblFirma.StylePriority.UseFont = False
        Me.lblFirma.StylePriority.UseTextAlignment = False
        Me.lblFirma.Text = "Solranor d.o.o."
        Me.lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RMLabeleReport3x8F
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(50, 40, 44, 40)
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
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPakovanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirma As DevExpress.XtraReports.UI.XRLabel
End Class
