<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNalogSkladistu
      Inherits DevExpress.XtraReports.UI.XtraReport

      'XtraReport overrides dispose to clean up the component list.
      <System.Diagnostics.DebuggerNonUserCode()> _
      Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso (Not components Is Nothing) Then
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
            Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
            Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
            Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
            Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
            Me.fldBR2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldBR1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldST5 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldST4 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldST3 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldST2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldST1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
            Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
            Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
            Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
            Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
            Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblKomercijalist = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblFB = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblFA = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblBR2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblBR1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblST5 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblST4 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblST3 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblST2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblST1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
            Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
            Me.lblDOK = New DevExpress.XtraReports.UI.XRLabel()
            Me.PNLB = New DevExpress.XtraReports.UI.XRPanel()
            Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
            Me.PNLA = New DevExpress.XtraReports.UI.XRPanel()
            Me.fldFA7 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA6 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA3 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA4 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldFA5 = New DevExpress.XtraReports.UI.XRLabel()
            Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
            Me.lblPotpis4 = New DevExpress.XtraReports.UI.XRLabel()
            Me.sumBR2 = New DevExpress.XtraReports.UI.XRLabel()
            Me.sumBR1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
            Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
            Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
            Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
            Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
            Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
            Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.fldDodatniOpis = New DevExpress.XtraReports.UI.XRLabel()
            Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
            Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
            CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'Detail
            '
            Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldBR2, Me.fldBR1, Me.fldST5, Me.fldST4, Me.fldST3, Me.fldST2, Me.fldST1, Me.XrLabel12})
            Me.Detail.HeightF = 16.75!
            Me.Detail.Name = "Detail"
            Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            '
            'fldBR2
            '
            Me.fldBR2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldBR2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldBR2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldBR2.CanGrow = False
            Me.fldBR2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR2", "{0:n2}")})
            Me.fldBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9166!, 0.0!)
            Me.fldBR2.Name = "fldBR2"
            Me.fldBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldBR2.SizeF = New System.Drawing.SizeF(74.08337!, 16.75!)
            Me.fldBR2.StylePriority.UseBorderDashStyle = False
            Me.fldBR2.StylePriority.UseBorders = False
            Me.fldBR2.StylePriority.UseFont = False
            Me.fldBR2.StylePriority.UseTextAlignment = False
            Me.fldBR2.Text = "fldBR2"
            Me.fldBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            '
            'fldBR1
            '
            Me.fldBR1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldBR1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldBR1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldBR1.CanGrow = False
            Me.fldBR1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR1", "{0:n2}")})
            Me.fldBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldBR1.LocationFloat = New DevExpress.Utils.PointFloat(595.8333!, 0.0!)
            Me.fldBR1.Name = "fldBR1"
            Me.fldBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldBR1.SizeF = New System.Drawing.SizeF(77.08337!, 16.75!)
            Me.fldBR1.StylePriority.UseBorderDashStyle = False
            Me.fldBR1.StylePriority.UseBorders = False
            Me.fldBR1.StylePriority.UseFont = False
            Me.fldBR1.StylePriority.UseTextAlignment = False
            Me.fldBR1.Text = "fldBR1"
            Me.fldBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            '
            'fldST5
            '
            Me.fldST5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldST5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldST5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldST5.CanGrow = False
            Me.fldST5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST5")})
            Me.fldST5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldST5.LocationFloat = New DevExpress.Utils.PointFloat(514.5833!, 0.0!)
            Me.fldST5.Name = "fldST5"
            Me.fldST5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldST5.SizeF = New System.Drawing.SizeF(81.25!, 16.75!)
            Me.fldST5.StylePriority.UseBorderDashStyle = False
            Me.fldST5.StylePriority.UseBorders = False
            Me.fldST5.StylePriority.UseFont = False
            Me.fldST5.StylePriority.UseTextAlignment = False
            Me.fldST5.Text = "fldST5"
            Me.fldST5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            '
            'fldST4
            '
            Me.fldST4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldST4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldST4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldST4.CanGrow = False
            Me.fldST4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST4")})
            Me.fldST4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldST4.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
            Me.fldST4.Name = "fldST4"
            Me.fldST4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldST4.SizeF = New System.Drawing.SizeF(85.41666!, 16.75!)
            Me.fldST4.StylePriority.UseBorderDashStyle = False
            Me.fldST4.StylePriority.UseBorders = False
            Me.fldST4.StylePriority.UseFont = False
            Me.fldST4.Text = "fldST4"
            '
            'fldST3
            '
            Me.fldST3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldST3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldST3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST3")})
            Me.fldST3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldST3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
            Me.fldST3.Name = "fldST3"
            Me.fldST3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldST3.SizeF = New System.Drawing.SizeF(189.5833!, 16.75!)
            Me.fldST3.StylePriority.UseBorderDashStyle = False
            Me.fldST3.StylePriority.UseBorders = False
            Me.fldST3.StylePriority.UseFont = False
            Me.fldST3.Text = "fldST3"
            '
            'fldST2
            '
            Me.fldST2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldST2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldST2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldST2.CanGrow = False
            Me.fldST2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST2")})
            Me.fldST2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldST2.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 0.0!)
            Me.fldST2.Name = "fldST2"
            Me.fldST2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldST2.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
            Me.fldST2.StylePriority.UseBorderDashStyle = False
            Me.fldST2.StylePriority.UseBorders = False
            Me.fldST2.StylePriority.UseFont = False
            Me.fldST2.Text = "fldST2"
            '
            'fldST1
            '
            Me.fldST1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.fldST1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldST1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldST1.CanGrow = False
            Me.fldST1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST1")})
            Me.fldST1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldST1.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 0.0!)
            Me.fldST1.Name = "fldST1"
            Me.fldST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldST1.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
            Me.fldST1.StylePriority.UseBorderDashStyle = False
            Me.fldST1.StylePriority.UseBorders = False
            Me.fldST1.StylePriority.UseFont = False
            Me.fldST1.Text = "fldST1"
            '
            'XrLabel12
            '
            Me.XrLabel12.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.XrLabel12.CanGrow = False
            Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.RBR")})
            Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrLabel12.Name = "XrLabel12"
            Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel12.SizeF = New System.Drawing.SizeF(39.58333!, 16.75!)
            Me.XrLabel12.StylePriority.UseBorderDashStyle = False
            Me.XrLabel12.StylePriority.UseBorders = False
            Me.XrLabel12.StylePriority.UseFont = False
            XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
            XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
            Me.XrLabel12.Summary = XrSummary1
            Me.XrLabel12.Text = "XrLabel12"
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
            'GroupHeader1
            '
            Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.lblKomercijalist, Me.lblFB, Me.lblFA, Me.lblBR2, Me.lblBR1, Me.lblST5, Me.lblST4, Me.lblST3, Me.lblST2, Me.lblST1, Me.lblRBR, Me.XrLabel11, Me.lblDOK, Me.PNLB, Me.PNLA})
            Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
            Me.GroupHeader1.HeightF = 294.875!
            Me.GroupHeader1.Level = 1
            Me.GroupHeader1.Name = "GroupHeader1"
            '
            'XrLabel3
            '
            Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FB2")})
            Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(76.93748!, 234.0!)
            Me.XrLabel3.Name = "XrLabel3"
            Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel3.SizeF = New System.Drawing.SizeF(168.3334!, 16.0!)
            Me.XrLabel3.StylePriority.UseFont = False
            Me.XrLabel3.StylePriority.UseTextAlignment = False
            Me.XrLabel3.Text = "XrLabel3"
            Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'lblKomercijalist
            '
            Me.lblKomercijalist.CanGrow = False
            Me.lblKomercijalist.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.lblKomercijalist.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 234.0!)
            Me.lblKomercijalist.Name = "lblKomercijalist"
            Me.lblKomercijalist.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblKomercijalist.SizeF = New System.Drawing.SizeF(76.93748!, 16.0!)
            Me.lblKomercijalist.StylePriority.UseFont = False
            Me.lblKomercijalist.StylePriority.UseTextAlignment = False
            Me.lblKomercijalist.Text = "obr jedinica"
            Me.lblKomercijalist.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'lblFB
            '
            Me.lblFB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.lblFB.LocationFloat = New DevExpress.Utils.PointFloat(451.5833!, 0.0!)
            Me.lblFB.Name = "lblFB"
            Me.lblFB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblFB.SizeF = New System.Drawing.SizeF(285.4167!, 20.41667!)
            Me.lblFB.StylePriority.UseFont = False
            Me.lblFB.Text = "lblFB"
            '
            'lblFA
            '
            Me.lblFA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.lblFA.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
            Me.lblFA.Name = "lblFA"
            Me.lblFA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblFA.SizeF = New System.Drawing.SizeF(285.4167!, 20.41667!)
            Me.lblFA.StylePriority.UseFont = False
            Me.lblFA.Text = "lblFA"
            '
            'lblBR2
            '
            Me.lblBR2.Borders = DevExpress.XtraPrinting.BorderSide.All
            Me.lblBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 253.1249!)
            Me.lblBR2.Name = "lblBR2"
            Me.lblBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblBR2.SizeF = New System.Drawing.SizeF(74.08331!, 41.75!)
            Me.lblBR2.StylePriority.UseBorders = False
            Me.lblBR2.StylePriority.UseFont = False
            Me.lblBR2.StylePriority.UseTextAlignment = False
            Me.lblBR2.Text = "lblBR2"
            Me.lblBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblBR1
            '
            Me.lblBR1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblBR1.LocationFloat = New DevExpress.Utils.PointFloat(595.8331!, 253.1249!)
            Me.lblBR1.Name = "lblBR1"
            Me.lblBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblBR1.SizeF = New System.Drawing.SizeF(77.08356!, 41.75!)
            Me.lblBR1.StylePriority.UseBorders = False
            Me.lblBR1.StylePriority.UseFont = False
            Me.lblBR1.StylePriority.UseTextAlignment = False
            Me.lblBR1.Text = "lblBR1"
            Me.lblBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblST5
            '
            Me.lblST5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblST5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblST5.LocationFloat = New DevExpress.Utils.PointFloat(514.5832!, 253.1249!)
            Me.lblST5.Name = "lblST5"
            Me.lblST5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblST5.SizeF = New System.Drawing.SizeF(81.25012!, 41.75!)
            Me.lblST5.StylePriority.UseBorders = False
            Me.lblST5.StylePriority.UseFont = False
            Me.lblST5.StylePriority.UseTextAlignment = False
            Me.lblST5.Text = "lblST5"
            Me.lblST5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblST4
            '
            Me.lblST4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblST4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblST4.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 253.1249!)
            Me.lblST4.Name = "lblST4"
            Me.lblST4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblST4.SizeF = New System.Drawing.SizeF(85.41666!, 41.75!)
            Me.lblST4.StylePriority.UseBorders = False
            Me.lblST4.StylePriority.UseFont = False
            Me.lblST4.StylePriority.UseTextAlignment = False
            Me.lblST4.Text = "lblST4"
            Me.lblST4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblST3
            '
            Me.lblST3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblST3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblST3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 253.125!)
            Me.lblST3.Name = "lblST3"
            Me.lblST3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblST3.SizeF = New System.Drawing.SizeF(189.5832!, 41.74994!)
            Me.lblST3.StylePriority.UseBorders = False
            Me.lblST3.StylePriority.UseFont = False
            Me.lblST3.StylePriority.UseTextAlignment = False
            Me.lblST3.Text = "lblST3"
            Me.lblST3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblST2
            '
            Me.lblST2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblST2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblST2.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 253.1249!)
            Me.lblST2.Name = "lblST2"
            Me.lblST2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblST2.SizeF = New System.Drawing.SizeF(100.0!, 41.75!)
            Me.lblST2.StylePriority.UseBorders = False
            Me.lblST2.StylePriority.UseFont = False
            Me.lblST2.StylePriority.UseTextAlignment = False
            Me.lblST2.Text = "lblST2"
            Me.lblST2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblST1
            '
            Me.lblST1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblST1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblST1.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 253.1249!)
            Me.lblST1.Name = "lblST1"
            Me.lblST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblST1.SizeF = New System.Drawing.SizeF(100.0!, 41.75!)
            Me.lblST1.StylePriority.UseBorders = False
            Me.lblST1.StylePriority.UseFont = False
            Me.lblST1.StylePriority.UseTextAlignment = False
            Me.lblST1.Text = "lblST1"
            Me.lblST1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'lblRBR
            '
            Me.lblRBR.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
            Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 253.125!)
            Me.lblRBR.Name = "lblRBR"
            Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblRBR.SizeF = New System.Drawing.SizeF(39.58333!, 41.74997!)
            Me.lblRBR.StylePriority.UseBorders = False
            Me.lblRBR.StylePriority.UseFont = False
            Me.lblRBR.StylePriority.UseTextAlignment = False
            Me.lblRBR.Text = "lblRBR"
            Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            '
            'XrLabel11
            '
            Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.DOK")})
            Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(245.2709!, 216.5833!)
            Me.XrLabel11.Name = "XrLabel11"
            Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel11.SizeF = New System.Drawing.SizeF(218.2707!, 33.41666!)
            Me.XrLabel11.StylePriority.UseFont = False
            Me.XrLabel11.StylePriority.UseTextAlignment = False
            Me.XrLabel11.Text = "XrLabel11"
            Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
            '
            'lblDOK
            '
            Me.lblDOK.Font = New System.Drawing.Font("Tahoma", 16.0!)
            Me.lblDOK.LocationFloat = New DevExpress.Utils.PointFloat(198.9583!, 185.25!)
            Me.lblDOK.Name = "lblDOK"
            Me.lblDOK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblDOK.SizeF = New System.Drawing.SizeF(298.4583!, 31.33334!)
            Me.lblDOK.StylePriority.UseFont = False
            Me.lblDOK.StylePriority.UseTextAlignment = False
            Me.lblDOK.Text = "lblDOK"
            Me.lblDOK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
            '
            'PNLB
            '
            Me.PNLB.Borders = DevExpress.XtraPrinting.BorderSide.All
            Me.PNLB.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6})
            Me.PNLB.LocationFloat = New DevExpress.Utils.PointFloat(451.5833!, 20.41667!)
            Me.PNLB.Name = "PNLB"
            Me.PNLB.SizeF = New System.Drawing.SizeF(287.5!, 146.0833!)
            Me.PNLB.StylePriority.UseBorders = False
            '
            'XrLabel6
            '
            Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FB1")})
            Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
            Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 10.00001!)
            Me.XrLabel6.Multiline = True
            Me.XrLabel6.Name = "XrLabel6"
            Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel6.SizeF = New System.Drawing.SizeF(267.4999!, 126.0!)
            Me.XrLabel6.StylePriority.UseBorders = False
            Me.XrLabel6.StylePriority.UseFont = False
            Me.XrLabel6.Text = "XrLabel6"
            '
            'PNLA
            '
            Me.PNLA.Borders = DevExpress.XtraPrinting.BorderSide.All
            Me.PNLA.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldFA7, Me.fldFA6, Me.fldFA1, Me.fldFA2, Me.fldFA3, Me.fldFA4, Me.fldFA5})
            Me.PNLA.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 20.41667!)
            Me.PNLA.Name = "PNLA"
            Me.PNLA.SizeF = New System.Drawing.SizeF(285.4167!, 146.0833!)
            Me.PNLA.StylePriority.UseBorders = False
            '
            'fldFA7
            '
            Me.fldFA7.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA7")})
            Me.fldFA7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldFA7.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 118.0!)
            Me.fldFA7.Name = "fldFA7"
            Me.fldFA7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA7.SizeF = New System.Drawing.SizeF(265.4165!, 18.0!)
            Me.fldFA7.StylePriority.UseBorders = False
            Me.fldFA7.StylePriority.UseFont = False
            Me.fldFA7.Text = "fldFA7"
            '
            'fldFA6
            '
            Me.fldFA6.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA6")})
            Me.fldFA6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.fldFA6.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 100.0!)
            Me.fldFA6.Name = "fldFA6"
            Me.fldFA6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA6.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
            Me.fldFA6.StylePriority.UseBorders = False
            Me.fldFA6.StylePriority.UseFont = False
            Me.fldFA6.Text = "fldFA6"
            '
            'fldFA1
            '
            Me.fldFA1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA1")})
            Me.fldFA1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
            Me.fldFA1.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 10.00001!)
            Me.fldFA1.Multiline = True
            Me.fldFA1.Name = "fldFA1"
            Me.fldFA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA1.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
            Me.fldFA1.StylePriority.UseBorders = False
            Me.fldFA1.StylePriority.UseFont = False
            Me.fldFA1.Text = "fldFA1"
            '
            'fldFA2
            '
            Me.fldFA2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA2")})
            Me.fldFA2.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.fldFA2.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 28.00001!)
            Me.fldFA2.Name = "fldFA2"
            Me.fldFA2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA2.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
            Me.fldFA2.StylePriority.UseBorders = False
            Me.fldFA2.StylePriority.UseFont = False
            Me.fldFA2.Text = "fldFA2"
            '
            'fldFA3
            '
            Me.fldFA3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA3")})
            Me.fldFA3.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.fldFA3.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 46.0!)
            Me.fldFA3.Name = "fldFA3"
            Me.fldFA3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA3.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
            Me.fldFA3.StylePriority.UseBorders = False
            Me.fldFA3.StylePriority.UseFont = False
            Me.fldFA3.Text = "fldFA3"
            '
            'fldFA4
            '
            Me.fldFA4.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA4")})
            Me.fldFA4.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.fldFA4.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 64.0!)
            Me.fldFA4.Name = "fldFA4"
            Me.fldFA4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA4.SizeF = New System.Drawing.SizeF(265.4166!, 18.0!)
            Me.fldFA4.StylePriority.UseBorders = False
            Me.fldFA4.StylePriority.UseFont = False
            Me.fldFA4.Text = "fldFA4"
            '
            'fldFA5
            '
            Me.fldFA5.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldFA5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA5")})
            Me.fldFA5.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.fldFA5.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 82.0!)
            Me.fldFA5.Name = "fldFA5"
            Me.fldFA5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldFA5.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
            Me.fldFA5.StylePriority.UseBorders = False
            Me.fldFA5.StylePriority.UseFont = False
            Me.fldFA5.Text = "fldFA5"
            '
            'GroupFooter1
            '
            Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPotpis4, Me.XrLabel2})
            Me.GroupFooter1.HeightF = 117.4167!
            Me.GroupFooter1.Level = 1
            Me.GroupFooter1.Name = "GroupFooter1"
            '
            'lblPotpis4
            '
            Me.lblPotpis4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.lblPotpis4.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.lblPotpis4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
            Me.lblPotpis4.LocationFloat = New DevExpress.Utils.PointFloat(586.9999!, 99.91671!)
            Me.lblPotpis4.Name = "lblPotpis4"
            Me.lblPotpis4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.lblPotpis4.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
            Me.lblPotpis4.StylePriority.UseBorderDashStyle = False
            Me.lblPotpis4.StylePriority.UseBorders = False
            Me.lblPotpis4.StylePriority.UseFont = False
            Me.lblPotpis4.StylePriority.UseTextAlignment = False
            Me.lblPotpis4.Text = "lblPotpis4"
            Me.lblPotpis4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
            '
            'sumBR2
            '
            Me.sumBR2.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.sumBR2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR2")})
            Me.sumBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.sumBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 0.0!)
            Me.sumBR2.Name = "sumBR2"
            Me.sumBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.sumBR2.SizeF = New System.Drawing.SizeF(74.08331!, 16.75!)
            Me.sumBR2.StylePriority.UseBorders = False
            Me.sumBR2.StylePriority.UseFont = False
            Me.sumBR2.StylePriority.UseTextAlignment = False
            XrSummary2.FormatString = "{0:n2}"
            XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
            Me.sumBR2.Summary = XrSummary2
            Me.sumBR2.Text = "XrLabel19"
            Me.sumBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            '
            'sumBR1
            '
            Me.sumBR1.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.sumBR1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR1")})
            Me.sumBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.sumBR1.LocationFloat = New DevExpress.Utils.PointFloat(595.8333!, 0.0!)
            Me.sumBR1.Name = "sumBR1"
            Me.sumBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.sumBR1.SizeF = New System.Drawing.SizeF(77.08337!, 16.75!)
            Me.sumBR1.StylePriority.UseBorders = False
            Me.sumBR1.StylePriority.UseFont = False
            Me.sumBR1.StylePriority.UseTextAlignment = False
            XrSummary3.FormatString = "{0:n2}"
            XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
            Me.sumBR1.Summary = XrSummary3
            Me.sumBR1.Text = "XrLabel18"
            Me.sumBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            '
            'PageFooter
            '
            Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
            Me.PageFooter.HeightF = 21.0!
            Me.PageFooter.Name = "PageFooter"
            '
            'XrPageInfo1
            '
            Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(313.5416!, 0.0!)
            Me.XrPageInfo1.Name = "XrPageInfo1"
            Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrPageInfo1.RunningBand = Me.GroupHeader1
            Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(115.625!, 17.29158!)
            Me.XrPageInfo1.StylePriority.UseBorders = False
            Me.XrPageInfo1.StylePriority.UseFont = False
            Me.XrPageInfo1.StylePriority.UseTextAlignment = False
            Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
            '
            'txtUser
            '
            Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
            Me.txtUser.Name = "txtUser"
            Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.txtUser.SizeF = New System.Drawing.SizeF(317.8334!, 17.29157!)
            Me.txtUser.StylePriority.UseBorders = False
            Me.txtUser.StylePriority.UseFont = False
            Me.txtUser.StylePriority.UseTextAlignment = False
            Me.txtUser.Text = "txtUser"
            Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            '
            'txtCopyRight
            '
            Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.txtCopyRight.Name = "txtCopyRight"
            Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.txtCopyRight.SizeF = New System.Drawing.SizeF(313.5416!, 17.29163!)
            Me.txtCopyRight.StylePriority.UseBorders = False
            Me.txtCopyRight.StylePriority.UseFont = False
            Me.txtCopyRight.Text = "txtCopyRight"
            '
            'DetailReport
            '
            Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
            Me.DetailReport.Level = 0
            Me.DetailReport.Name = "DetailReport"
            '
            'Detail1
            '
            Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.fldDodatniOpis})
            Me.Detail1.HeightF = 15.0!
            Me.Detail1.Name = "Detail1"
            '
            'XrLabel1
            '
            Me.XrLabel1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
            Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            Me.XrLabel1.CanGrow = False
            Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrLabel1.Name = "XrLabel1"
            Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel1.SizeF = New System.Drawing.SizeF(139.5833!, 15.0!)
            Me.XrLabel1.StylePriority.UseBorderDashStyle = False
            Me.XrLabel1.StylePriority.UseBorders = False
            '
            'fldDodatniOpis
            '
            Me.fldDodatniOpis.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            Me.fldDodatniOpis.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            Me.fldDodatniOpis.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.DODATNIOPIS")})
            Me.fldDodatniOpis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
            Me.fldDodatniOpis.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 0.0!)
            Me.fldDodatniOpis.Name = "fldDodatniOpis"
            Me.fldDodatniOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.fldDodatniOpis.SizeF = New System.Drawing.SizeF(607.4167!, 15.0!)
            Me.fldDodatniOpis.StylePriority.UseBorderDashStyle = False
            Me.fldDodatniOpis.StylePriority.UseBorders = False
            Me.fldDodatniOpis.StylePriority.UseFont = False
            Me.fldDodatniOpis.Text = "fldDodatniOpis"
            '
            'GroupFooter2
            '
            Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.sumBR2, Me.sumBR1})
            Me.GroupFooter2.HeightF = 16.75!
            Me.GroupFooter2.Name = "GroupFooter2"
            '
            'XrLabel2
            '
            Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.NAPOMENA")})
            Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrLabel2.Multiline = True
            Me.XrLabel2.Name = "XrLabel2"
            Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
            Me.XrLabel2.SizeF = New System.Drawing.SizeF(514.5833!, 19.0!)
            Me.XrLabel2.StylePriority.UseFont = False
            Me.XrLabel2.StylePriority.UsePadding = False
            Me.XrLabel2.Text = "XrLabel2"
            '
            'RMNalogSkladistu
            '
            Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1, Me.PageFooter, Me.DetailReport, Me.GroupFooter2})
            Me.DataMember = "Garancija"
            Me.DataSource = Me.RmIzvjestaji1
            Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
            Me.PageHeight = 1169
            Me.PageWidth = 827
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Version = "15.2"
            CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

      End Sub
      Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
      Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
      Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
      Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
      Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
      Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
      Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
      Friend WithEvents PNLB As DevExpress.XtraReports.UI.XRPanel
      Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents PNLA As DevExpress.XtraReports.UI.XRPanel
      Friend WithEvents fldFA1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA3 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA4 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA5 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblDOK As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldBR2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldBR1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldST5 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldST4 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldST3 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldST2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldST1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents sumBR2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents sumBR1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblPotpis4 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblBR2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblBR1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblST5 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblST4 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblST3 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblST2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblST1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblFB As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblFA As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA7 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents fldFA6 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
      Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
      Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
      Friend WithEvents fldDodatniOpis As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
      Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents lblKomercijalist As DevExpress.XtraReports.UI.XRLabel
      Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
End Class
