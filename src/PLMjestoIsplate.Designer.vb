<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLMjestoIsplate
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
    Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldCash = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldDodaci = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldObustave = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldNeto = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldJMBG = New DevExpress.XtraReports.UI.XRLabel()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
    Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
    Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
    Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblJMBG = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblCash = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblDodaci = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblObustave = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblNeto = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblIme = New DevExpress.XtraReports.UI.XRLabel()
    Me.sDodaci = New DevExpress.XtraReports.UI.XRLabel()
    Me.sCash = New DevExpress.XtraReports.UI.XRLabel()
    Me.sNeto = New DevExpress.XtraReports.UI.XRLabel()
    Me.sObustave = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
    Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
    Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
    Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
    Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
    Me.PlateDataSet1 = New LineWin.PlateDataSet()
    Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
    Me.txtOvlasteniLice = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
    Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
    Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
    CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.fldCash, Me.fldDodaci, Me.fldObustave, Me.fldNeto, Me.XrLabel2, Me.fldJMBG})
    Me.Detail.HeightF = 18.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrLabel3
    '
    Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Neto")})
    Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrLabel3.Name = "XrLabel3"
    Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel3.SizeF = New System.Drawing.SizeF(30.20833!, 18.0!)
    Me.XrLabel3.StylePriority.UseBorderDashStyle = False
    Me.XrLabel3.StylePriority.UseBorders = False
    Me.XrLabel3.StylePriority.UseTextAlignment = False
    xrSummary1.FormatString = "{0}"
    xrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
    xrSummary1.IgnoreNullValues = True
    xrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.XrLabel3.Summary = xrSummary1
    Me.XrLabel3.Text = "XrLabel3"
    Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
    '
    'fldCash
    '
    Me.fldCash.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.fldCash.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.fldCash.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Cach", "{0:n2}")})
    Me.fldCash.LocationFloat = New DevExpress.Utils.PointFloat(646.9999!, 0.0!)
    Me.fldCash.Name = "fldCash"
    Me.fldCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldCash.SizeF = New System.Drawing.SizeF(97.99994!, 18.0!)
    Me.fldCash.StylePriority.UseBorderDashStyle = False
    Me.fldCash.StylePriority.UseBorders = False
    Me.fldCash.StylePriority.UseTextAlignment = False
    Me.fldCash.Text = "fldCash"
    Me.fldCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'fldDodaci
    '
    Me.fldDodaci.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.fldDodaci.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.fldDodaci.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Dodaci", "{0:n2}")})
    Me.fldDodaci.LocationFloat = New DevExpress.Utils.PointFloat(552.9999!, 0.0!)
    Me.fldDodaci.Name = "fldDodaci"
    Me.fldDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldDodaci.SizeF = New System.Drawing.SizeF(94.0!, 18.0!)
    Me.fldDodaci.StylePriority.UseBorderDashStyle = False
    Me.fldDodaci.StylePriority.UseBorders = False
    Me.fldDodaci.StylePriority.UseTextAlignment = False
    Me.fldDodaci.Text = "fldDodaci"
    Me.fldDodaci.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'fldObustave
    '
    Me.fldObustave.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.fldObustave.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.fldObustave.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Obustave", "{0:n2}")})
    Me.fldObustave.LocationFloat = New DevExpress.Utils.PointFloat(463.4165!, 0.0!)
    Me.fldObustave.Name = "fldObustave"
    Me.fldObustave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldObustave.SizeF = New System.Drawing.SizeF(89.58344!, 18.0!)
    Me.fldObustave.StylePriority.UseBorderDashStyle = False
    Me.fldObustave.StylePriority.UseBorders = False
    Me.fldObustave.StylePriority.UseTextAlignment = False
    Me.fldObustave.Text = "fldObustave"
    Me.fldObustave.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'fldNeto
    '
    Me.fldNeto.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.fldNeto.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.fldNeto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Neto", "{0:n2}")})
    Me.fldNeto.LocationFloat = New DevExpress.Utils.PointFloat(370.7082!, 0.0!)
    Me.fldNeto.Name = "fldNeto"
    Me.fldNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldNeto.SizeF = New System.Drawing.SizeF(92.70837!, 18.0!)
    Me.fldNeto.StylePriority.UseBorderDashStyle = False
    Me.fldNeto.StylePriority.UseBorders = False
    Me.fldNeto.StylePriority.UseTextAlignment = False
    Me.fldNeto.Text = "fldNeto"
    Me.fldNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrLabel2
    '
    Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Ime")})
    Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(30.20833!, 0.0!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(221.5207!, 18.0!)
    Me.XrLabel2.StylePriority.UseBorderDashStyle = False
    Me.XrLabel2.StylePriority.UseBorders = False
    Me.XrLabel2.StylePriority.UseFont = False
    Me.XrLabel2.StylePriority.UseTextAlignment = False
    Me.XrLabel2.Text = "XrLabel2"
    Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'fldJMBG
    '
    Me.fldJMBG.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
    Me.fldJMBG.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.fldJMBG.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.JMBG")})
    Me.fldJMBG.LocationFloat = New DevExpress.Utils.PointFloat(251.729!, 0.0!)
    Me.fldJMBG.Name = "fldJMBG"
    Me.fldJMBG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldJMBG.SizeF = New System.Drawing.SizeF(118.9791!, 18.0!)
    Me.fldJMBG.StylePriority.UseBorderDashStyle = False
    Me.fldJMBG.StylePriority.UseBorders = False
    Me.fldJMBG.Text = "fldJMBG"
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
    'PageFooter
    '
    Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrLine4, Me.txtCopyRight, Me.txtUser})
    Me.PageFooter.HeightF = 19.37498!
    Me.PageFooter.Name = "PageFooter"
    '
    'XrPageInfo1
    '
    Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(334.375!, 2.083397!)
    Me.XrPageInfo1.Name = "XrPageInfo1"
    Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrPageInfo1.RunningBand = Me.GroupHeader1
    Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
    Me.XrPageInfo1.StylePriority.UseFont = False
    Me.XrPageInfo1.StylePriority.UseTextAlignment = False
    Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRBR, Me.lblJMBG, Me.lblCash, Me.lblDodaci, Me.lblObustave, Me.lblNeto, Me.lblIme, Me.sDodaci, Me.sCash, Me.sNeto, Me.sObustave, Me.XrLabel1, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
    Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("MjestoIsplate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
    Me.GroupHeader1.HeightF = 165.625!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'lblRBR
    '
    Me.lblRBR.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(2.000109!, 103.0833!)
    Me.lblRBR.Name = "lblRBR"
    Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblRBR.SizeF = New System.Drawing.SizeF(28.20823!, 32.37499!)
    Me.lblRBR.StylePriority.UseBorders = False
    Me.lblRBR.StylePriority.UseFont = False
    Me.lblRBR.StylePriority.UseTextAlignment = False
    Me.lblRBR.Text = "lblIme"
    Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'lblJMBG
    '
    Me.lblJMBG.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblJMBG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblJMBG.LocationFloat = New DevExpress.Utils.PointFloat(251.729!, 103.0833!)
    Me.lblJMBG.Name = "lblJMBG"
    Me.lblJMBG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblJMBG.SizeF = New System.Drawing.SizeF(118.9796!, 32.37499!)
    Me.lblJMBG.StylePriority.UseBorders = False
    Me.lblJMBG.StylePriority.UseFont = False
    Me.lblJMBG.StylePriority.UseTextAlignment = False
    Me.lblJMBG.Text = "lblJMBG"
    Me.lblJMBG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'lblCash
    '
    Me.lblCash.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblCash.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblCash.LocationFloat = New DevExpress.Utils.PointFloat(647.0004!, 103.0833!)
    Me.lblCash.Name = "lblCash"
    Me.lblCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblCash.SizeF = New System.Drawing.SizeF(97.99957!, 32.37499!)
    Me.lblCash.StylePriority.UseBorders = False
    Me.lblCash.StylePriority.UseFont = False
    Me.lblCash.StylePriority.UseTextAlignment = False
    Me.lblCash.Text = "lblCash"
    Me.lblCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'lblDodaci
    '
    Me.lblDodaci.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblDodaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblDodaci.LocationFloat = New DevExpress.Utils.PointFloat(553.0004!, 103.0833!)
    Me.lblDodaci.Name = "lblDodaci"
    Me.lblDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblDodaci.SizeF = New System.Drawing.SizeF(94.0!, 32.37499!)
    Me.lblDodaci.StylePriority.UseBorders = False
    Me.lblDodaci.StylePriority.UseFont = False
    Me.lblDodaci.StylePriority.UseTextAlignment = False
    Me.lblDodaci.Text = "lblDodaci"
    Me.lblDodaci.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'lblObustave
    '
    Me.lblObustave.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblObustave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblObustave.LocationFloat = New DevExpress.Utils.PointFloat(463.417!, 103.0833!)
    Me.lblObustave.Name = "lblObustave"
    Me.lblObustave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblObustave.SizeF = New System.Drawing.SizeF(89.58344!, 32.37499!)
    Me.lblObustave.StylePriority.UseBorders = False
    Me.lblObustave.StylePriority.UseFont = False
    Me.lblObustave.StylePriority.UseTextAlignment = False
    Me.lblObustave.Text = "lblObustave"
    Me.lblObustave.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'lblNeto
    '
    Me.lblNeto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblNeto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblNeto.LocationFloat = New DevExpress.Utils.PointFloat(370.7086!, 103.0833!)
    Me.lblNeto.Name = "lblNeto"
    Me.lblNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblNeto.SizeF = New System.Drawing.SizeF(92.70795!, 32.37501!)
    Me.lblNeto.StylePriority.UseBorders = False
    Me.lblNeto.StylePriority.UseFont = False
    Me.lblNeto.StylePriority.UseTextAlignment = False
    Me.lblNeto.Text = "lblNeto"
    Me.lblNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'lblIme
    '
    Me.lblIme.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblIme.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblIme.LocationFloat = New DevExpress.Utils.PointFloat(30.20833!, 103.0833!)
    Me.lblIme.Name = "lblIme"
    Me.lblIme.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblIme.SizeF = New System.Drawing.SizeF(221.5207!, 32.37499!)
    Me.lblIme.StylePriority.UseBorders = False
    Me.lblIme.StylePriority.UseFont = False
    Me.lblIme.StylePriority.UseTextAlignment = False
    Me.lblIme.Text = "lblIme"
    Me.lblIme.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'sDodaci
    '
    Me.sDodaci.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.sDodaci.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Dodaci")})
    Me.sDodaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.sDodaci.LocationFloat = New DevExpress.Utils.PointFloat(552.9999!, 146.7917!)
    Me.sDodaci.Name = "sDodaci"
    Me.sDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.sDodaci.SizeF = New System.Drawing.SizeF(94.0!, 18.83333!)
    Me.sDodaci.StylePriority.UseBorders = False
    Me.sDodaci.StylePriority.UseFont = False
    Me.sDodaci.StylePriority.UseTextAlignment = False
    xrSummary2.FormatString = "{0:n2}"
    xrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.sDodaci.Summary = xrSummary2
    Me.sDodaci.Text = "sDodaci"
    Me.sDodaci.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'sCash
    '
    Me.sCash.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.sCash.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Cach")})
    Me.sCash.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.sCash.LocationFloat = New DevExpress.Utils.PointFloat(646.9999!, 146.7917!)
    Me.sCash.Name = "sCash"
    Me.sCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.sCash.SizeF = New System.Drawing.SizeF(100.0001!, 18.83333!)
    Me.sCash.StylePriority.UseBorders = False
    Me.sCash.StylePriority.UseFont = False
    Me.sCash.StylePriority.UseTextAlignment = False
    xrSummary3.FormatString = "{0:n2}"
    xrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.sCash.Summary = xrSummary3
    Me.sCash.Text = "sCash"
    Me.sCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'sNeto
    '
    Me.sNeto.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.sNeto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Neto")})
    Me.sNeto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.sNeto.LocationFloat = New DevExpress.Utils.PointFloat(370.7082!, 146.7917!)
    Me.sNeto.Name = "sNeto"
    Me.sNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.sNeto.SizeF = New System.Drawing.SizeF(92.70834!, 18.83333!)
    Me.sNeto.StylePriority.UseBorders = False
    Me.sNeto.StylePriority.UseFont = False
    Me.sNeto.StylePriority.UseTextAlignment = False
    xrSummary4.FormatString = "{0:n2}"
    xrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.sNeto.Summary = xrSummary4
    Me.sNeto.Text = "sNeto"
    Me.sNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'sObustave
    '
    Me.sObustave.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.sObustave.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Obustave")})
    Me.sObustave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.sObustave.LocationFloat = New DevExpress.Utils.PointFloat(463.417!, 146.7917!)
    Me.sObustave.Name = "sObustave"
    Me.sObustave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.sObustave.SizeF = New System.Drawing.SizeF(89.58344!, 18.83333!)
    Me.sObustave.StylePriority.UseBorders = False
    Me.sObustave.StylePriority.UseFont = False
    Me.sObustave.StylePriority.UseTextAlignment = False
    xrSummary5.FormatString = "{0:n2}"
    xrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.sObustave.Summary = xrSummary5
    Me.sObustave.Text = "sObustave"
    Me.sObustave.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrLabel1
    '
    Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.MjestoIsplate")})
    Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 146.7917!)
    Me.XrLabel1.Name = "XrLabel1"
    Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel1.SizeF = New System.Drawing.SizeF(370.7081!, 18.83333!)
    Me.XrLabel1.StylePriority.UseBorders = False
    Me.XrLabel1.StylePriority.UseFont = False
    Me.XrLabel1.Text = "XrLabel1"
    '
    'txtSubTitle
    '
    Me.txtSubTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 14.0!)
    Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(2.000109!, 61.25851!)
    Me.txtSubTitle.Name = "txtSubTitle"
    Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtSubTitle.SizeF = New System.Drawing.SizeF(744.9999!, 28.7415!)
    Me.txtSubTitle.StylePriority.UseBorders = False
    Me.txtSubTitle.StylePriority.UseFont = False
    Me.txtSubTitle.StylePriority.UseTextAlignment = False
    Me.txtSubTitle.Text = "txtSubTitle"
    Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.txtSubTitle.WordWrap = False
    '
    'txtTitle
    '
    Me.txtTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
    Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(2.000109!, 32.51699!)
    Me.txtTitle.Name = "txtTitle"
    Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtTitle.SizeF = New System.Drawing.SizeF(744.9999!, 28.7415!)
    Me.txtTitle.StylePriority.UseBorders = False
    Me.txtTitle.StylePriority.UseFont = False
    Me.txtTitle.StylePriority.UseTextAlignment = False
    Me.txtTitle.Text = "txtTitle"
    Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.txtTitle.WordWrap = False
    '
    'txtMojaFirma
    '
    Me.txtMojaFirma.CanGrow = False
    Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
    Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(2.000109!, 0.0!)
    Me.txtMojaFirma.Name = "txtMojaFirma"
    Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(621.4581!, 19.45538!)
    Me.txtMojaFirma.StylePriority.UseFont = False
    Me.txtMojaFirma.StylePriority.UseTextAlignment = False
    Me.txtMojaFirma.Text = "txtMojaFirma"
    Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.txtMojaFirma.WordWrap = False
    '
    'XrLine4
    '
    Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrLine4.Name = "XrLine4"
    Me.XrLine4.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
    '
    'txtCopyRight
    '
    Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
    Me.txtCopyRight.Name = "txtCopyRight"
    Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
    Me.txtCopyRight.StylePriority.UseFont = False
    Me.txtCopyRight.Text = "txtCopyRight"
    '
    'txtUser
    '
    Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.4999!, 2.083397!)
    Me.txtUser.Name = "txtUser"
    Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtUser.SizeF = New System.Drawing.SizeF(298.5001!, 17.29157!)
    Me.txtUser.StylePriority.UseFont = False
    Me.txtUser.StylePriority.UseTextAlignment = False
    Me.txtUser.Text = "txtUser"
    Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'PlateDataSet1
    '
    Me.PlateDataSet1.DataSetName = "PlateDataSet"
    Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtOvlasteniLice, Me.XrLine1})
    Me.GroupFooter1.HeightF = 59.93751!
    Me.GroupFooter1.Name = "GroupFooter1"
    Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
    '
    'txtOvlasteniLice
    '
    Me.txtOvlasteniLice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
    Me.txtOvlasteniLice.LocationFloat = New DevExpress.Utils.PointFloat(418.875!, 44.14581!)
    Me.txtOvlasteniLice.Name = "txtOvlasteniLice"
    Me.txtOvlasteniLice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtOvlasteniLice.SizeF = New System.Drawing.SizeF(326.1249!, 15.7917!)
    Me.txtOvlasteniLice.StylePriority.UseFont = False
    Me.txtOvlasteniLice.StylePriority.UseTextAlignment = False
    Me.txtOvlasteniLice.Text = "txtOvlasteniLice"
    Me.txtOvlasteniLice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XrLine1
    '
    Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
    Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(418.875!, 42.14582!)
    Me.XrLine1.Name = "XrLine1"
    Me.XrLine1.SizeF = New System.Drawing.SizeF(328.125!, 2.0!)
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7})
    Me.ReportFooter.HeightF = 28.83331!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'XrLabel8
    '
    Me.XrLabel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
    Me.XrLabel8.Name = "XrLabel8"
    Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel8.SizeF = New System.Drawing.SizeF(370.7086!, 18.83333!)
    Me.XrLabel8.StylePriority.UseBorders = False
    Me.XrLabel8.StylePriority.UseFont = False
    Me.XrLabel8.StylePriority.UseTextAlignment = False
    Me.XrLabel8.Text = "TOTAL"
    Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel4
    '
    Me.XrLabel4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Neto")})
    Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(370.7086!, 9.999974!)
    Me.XrLabel4.Name = "XrLabel4"
    Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel4.SizeF = New System.Drawing.SizeF(92.70834!, 18.83333!)
    Me.XrLabel4.StylePriority.UseBorders = False
    Me.XrLabel4.StylePriority.UseFont = False
    Me.XrLabel4.StylePriority.UseTextAlignment = False
    xrSummary6.FormatString = "{0:n2}"
    xrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrLabel4.Summary = xrSummary6
    Me.XrLabel4.Text = "XrLabel4"
    Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrLabel5
    '
    Me.XrLabel5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Obustave")})
    Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(463.417!, 9.999974!)
    Me.XrLabel5.Name = "XrLabel5"
    Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel5.SizeF = New System.Drawing.SizeF(89.58344!, 18.83333!)
    Me.XrLabel5.StylePriority.UseBorders = False
    Me.XrLabel5.StylePriority.UseFont = False
    Me.XrLabel5.StylePriority.UseTextAlignment = False
    xrSummary7.FormatString = "{0:n2}"
    xrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrLabel5.Summary = xrSummary7
    Me.XrLabel5.Text = "XrLabel5"
    Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrLabel6
    '
    Me.XrLabel6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Dodaci")})
    Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(552.9999!, 9.999974!)
    Me.XrLabel6.Name = "XrLabel6"
    Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel6.SizeF = New System.Drawing.SizeF(94.0!, 18.83333!)
    Me.XrLabel6.StylePriority.UseBorders = False
    Me.XrLabel6.StylePriority.UseFont = False
    Me.XrLabel6.StylePriority.UseTextAlignment = False
    xrSummary8.FormatString = "{0:n2}"
    xrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrLabel6.Summary = xrSummary8
    Me.XrLabel6.Text = "XrLabel6"
    Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'XrLabel7
    '
    Me.XrLabel7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                Or DevExpress.XtraPrinting.BorderSide.Left) _
                Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MjestoIsplate.Cach")})
    Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(646.9999!, 9.999974!)
    Me.XrLabel7.Name = "XrLabel7"
    Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel7.SizeF = New System.Drawing.SizeF(98.0!, 18.83333!)
    Me.XrLabel7.StylePriority.UseBorders = False
    Me.XrLabel7.StylePriority.UseFont = False
    Me.XrLabel7.StylePriority.UseTextAlignment = False
    xrSummary9.FormatString = "{0:n2}"
    xrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrLabel7.Summary = xrSummary9
    Me.XrLabel7.Text = "XrLabel7"
    Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    '
    'PLMjestoIsplate
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
    Me.DataMember = "MjestoIsplate"
    Me.DataSource = Me.PlateDataSet1
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
    Me.PageHeight = 1169
    Me.PageWidth = 827
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Version = "13.1"
    CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCash As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldDodaci As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldObustave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents sDodaci As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sCash As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sObustave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents txtOvlasteniLice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCash As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDodaci As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObustave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIme As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJMBG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldJMBG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
