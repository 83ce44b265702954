<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport13x5AB
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblUvoznikDist = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.lblNazivProdavnice = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMob = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZemljaPor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMail = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMail, Me.lblZemljaPor, Me.lblMob, Me.lblNazivProdavnice, Me.lblUvoznikDist})
        Me.Detail.HeightF = 84.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 4.0!
        Me.Detail.MultiColumn.ColumnWidth = 146.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblUvoznikDist
        '
        Me.lblUvoznikDist.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblUvoznikDist.CanGrow = False
        Me.lblUvoznikDist.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblUvoznikDist.LocationFloat = New DevExpress.Utils.PointFloat(4.999999!, 7.000009!)
        Me.lblUvoznikDist.Name = "lblUvoznikDist"
        Me.lblUvoznikDist.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblUvoznikDist.SizeF = New System.Drawing.SizeF(133.0!, 12.74996!)
        Me.lblUvoznikDist.StylePriority.UseBorders = False
        Me.lblUvoznikDist.StylePriority.UseFont = False
        Me.lblUvoznikDist.StylePriority.UsePadding = False
        Me.lblUvoznikDist.StylePriority.UseTextAlignment = False
        Me.lblUvoznikDist.Text = "Uvoznik i distributer za BiH:"
        Me.lblUvoznikDist.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 40.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 30.02779!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNazivProdavnice
        '
        Me.lblNazivProdavnice.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblNazivProdavnice.CanGrow = False
        Me.lblNazivProdavnice.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblNazivProdavnice.LocationFloat = New DevExpress.Utils.PointFloat(5.000038!, 19.74998!)
        Me.lblNazivProdavnice.Name = "lblNazivProdavnice"
        Me.lblNazivProdavnice.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblNazivProdavnice.SizeF = New System.Drawing.SizeF(133.0!, 29.64577!)
        Me.lblNazivProdavnice.StylePriority.UseBorders = False
        Me.lblNazivProdavnice.StylePriority.UseFont = False
        Me.lblNazivProdavnice.StylePriority.UsePadding = False
        Me.lblNazivProdavnice.StylePriority.UseTextAlignment = False
        Me.lblNazivProdavnice.Text = "lblNazivProdavnice"
        Me.lblNazivProdavnice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMob
        '
        Me.lblMob.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblMob.CanGrow = False
        Me.lblMob.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblMob.LocationFloat = New DevExpress.Utils.PointFloat(5.000038!, 58.59716!)
        Me.lblMob.Name = "lblMob"
        Me.lblMob.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblMob.SizeF = New System.Drawing.SizeF(133.0!, 9.201401!)
        Me.lblMob.StylePriority.UseBorders = False
        Me.lblMob.StylePriority.UseFont = False
        Me.lblMob.StylePriority.UsePadding = False
        Me.lblMob.StylePriority.UseTextAlignment = False
        Me.lblMob.Text = "mob"
        Me.lblMob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZemljaPor
        '
        Me.lblZemljaPor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblZemljaPor.CanGrow = False
        Me.lblZemljaPor.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblZemljaPor.LocationFloat = New DevExpress.Utils.PointFloat(5.000038!, 67.79857!)
        Me.lblZemljaPor.Name = "lblZemljaPor"
        Me.lblZemljaPor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblZemljaPor.SizeF = New System.Drawing.SizeF(133.0!, 9.201401!)
        Me.lblZemljaPor.StylePriority.UseBorders = False
        Me.lblZemljaPor.StylePriority.UseFont = False
        Me.lblZemljaPor.StylePriority.UsePadding = False
        Me.lblZemljaPor.StylePriority.UseTextAlignment = False
        Me.lblZemljaPor.Text = "Zemlja porijekla"
        Me.lblZemljaPor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMail
        '
        Me.lblMail.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblMail.CanGrow = False
        Me.lblMail.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblMail.LocationFloat = New DevExpress.Utils.PointFloat(5.000038!, 49.39578!)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.lblMail.SizeF = New System.Drawing.SizeF(133.0!, 9.201397!)
        Me.lblMail.StylePriority.UseBorders = False
        Me.lblMail.StylePriority.UseFont = False
        Me.lblMail.StylePriority.UsePadding = False
        Me.lblMail.StylePriority.UseTextAlignment = False
        Me.lblMail.Text = "mail"
        Me.lblMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblMail.TextFormatString = "{0:}"
        '
        'RMLabeleReport13x5AB
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(45, 35, 40, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents lblUvoznikDist As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivProdavnice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZemljaPor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMob As DevExpress.XtraReports.UI.XRLabel
End Class
