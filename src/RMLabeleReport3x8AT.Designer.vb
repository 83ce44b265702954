<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport3x8AT
  Inherits DevExpress.XtraReports.UI.XtraReport

  'XtraReport overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Designer
  'It can be modified using the Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim Code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldBar = New DevExpress.XtraReports.UI.XRBarCode()
    Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldPakovanje = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
    Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
    Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
    CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'TopMargin
    '
    Me.TopMargin.HeightF = 40.0!
    Me.TopMargin.Name = "TopMargin"
    '
    'BottomMargin
    '
    Me.BottomMargin.HeightF = 40.0!
    Me.BottomMargin.Name = "BottomMargin"
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMPC, Me.lblVPC, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.fldBar, Me.lblTKM, Me.fldPakovanje, Me.XrLabel6, Me.lblKM, Me.fldMPC, Me.fldVPC})
    Me.Detail.HeightF = 124.0!
    Me.Detail.MultiColumn.ColumnSpacing = 4.0!
    Me.Detail.MultiColumn.ColumnWidth = 242.0!
    Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
    Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
    Me.Detail.Name = "Detail"
    '
    'RmIzvjestaji1
    '
    Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
    Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'XrLabel1
    '
    Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RMS_SIFRA]")})
    Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 0.0!)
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
    'XrLabel2
    '
    Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 0.0!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(131.2499!, 24.00001!)
    Me.XrLabel2.StylePriority.UseBorders = False
    Me.XrLabel2.StylePriority.UsePadding = False
    Me.XrLabel2.StylePriority.UseTextAlignment = False
    Me.XrLabel2.Text = "Ulaz: [RMZ_DOK]"
    Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel3
    '
    Me.XrLabel3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel3.CanGrow = False
    Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ART_NAZIV]")})
    Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 24.0!)
    Me.XrLabel3.Name = "XrLabel3"
    Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
    Me.XrLabel3.SizeF = New System.Drawing.SizeF(239.3333!, 21.24998!)
    Me.XrLabel3.StylePriority.UseBorders = False
    Me.XrLabel3.StylePriority.UseFont = False
    Me.XrLabel3.StylePriority.UsePadding = False
    Me.XrLabel3.Text = "XrLabel3"
    '
    'fldBar
    '
    Me.fldBar.AutoModule = True
    Me.fldBar.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.fldBar.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RMS_UNESENIBARKOD]")})
    Me.fldBar.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 45.24999!)
    Me.fldBar.Name = "fldBar"
    Me.fldBar.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
    Me.fldBar.ShowText = False
    Me.fldBar.SizeF = New System.Drawing.SizeF(239.3333!, 18.75!)
    Me.fldBar.StylePriority.UseBorders = False
    Me.fldBar.Symbology = Code128Generator1
    Me.fldBar.Text = "1111111111111"
    '
    'lblTKM
    '
    Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.Left
    Me.lblTKM.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RMZ_TKM]")})
    Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 63.99999!)
    Me.lblTKM.Name = "lblTKM"
    Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
    Me.lblTKM.SizeF = New System.Drawing.SizeF(108.0834!, 15.00001!)
    Me.lblTKM.StylePriority.UseBorders = False
    Me.lblTKM.StylePriority.UsePadding = False
    Me.lblTKM.StylePriority.UseTextAlignment = False
    Me.lblTKM.Text = "lblTKM"
    Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'fldPakovanje
    '
    Me.fldPakovanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
    Me.fldPakovanje.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ART_PAKOVANJE]")})
    Me.fldPakovanje.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 79.0!)
    Me.fldPakovanje.Name = "fldPakovanje"
    Me.fldPakovanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.fldPakovanje.SizeF = New System.Drawing.SizeF(61.72915!, 24.0!)
    Me.fldPakovanje.StylePriority.UseBorders = False
    Me.fldPakovanje.StylePriority.UseTextAlignment = False
    Me.fldPakovanje.Text = "fldPakovanje"
    Me.fldPakovanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLabel6
    '
    Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ART_JM]")})
    Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(62.72915!, 79.0!)
    Me.XrLabel6.Name = "XrLabel6"
    Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel6.SizeF = New System.Drawing.SizeF(46.35418!, 24.0!)
    Me.XrLabel6.StylePriority.UseBorders = False
    Me.XrLabel6.StylePriority.UseTextAlignment = False
    Me.XrLabel6.Text = "XrLabel6"
    Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'lblKM
    '
    Me.lblKM.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblKM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 103.0!)
    Me.lblKM.Name = "lblKM"
    Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblKM.SizeF = New System.Drawing.SizeF(108.0833!, 21.0!)
    Me.lblKM.StylePriority.UseBorders = False
    Me.lblKM.StylePriority.UseFont = False
    Me.lblKM.StylePriority.UseTextAlignment = False
    Me.lblKM.Text = "lblKM"
    Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'fldMPC
    '
    Me.fldMPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.fldMPC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RMS_MPC]")})
    Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
    Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 79.0!)
    Me.fldMPC.Name = "fldMPC"
    Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
    Me.fldMPC.SizeF = New System.Drawing.SizeF(131.2499!, 45.0!)
    Me.fldMPC.StylePriority.UseBorders = False
    Me.fldMPC.StylePriority.UseFont = False
    Me.fldMPC.StylePriority.UsePadding = False
    Me.fldMPC.StylePriority.UseTextAlignment = False
    Me.fldMPC.Text = "fldMPC"
    Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
    Me.fldMPC.TextFormatString = "{0:n2}"
    '
    'fldVPC
    '
    Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.Right
    Me.fldVPC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RMS_VPC]")})
    Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(109.0834!, 63.99999!)
    Me.fldVPC.Name = "fldVPC"
    Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
    Me.fldVPC.SizeF = New System.Drawing.SizeF(131.2499!, 15.0!)
    Me.fldVPC.StylePriority.UseBorders = False
    Me.fldVPC.StylePriority.UsePadding = False
    Me.fldVPC.StylePriority.UseTextAlignment = False
    Me.fldVPC.Text = "fldVPC"
    Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    Me.fldVPC.TextFormatString = "{0:n2}"
    '
    'lblVPC
    '
    Me.lblVPC.CanGrow = False
    Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 4.0!)
    Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 66.99999!)
    Me.lblVPC.Name = "lblVPC"
    Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblVPC.SizeF = New System.Drawing.SizeF(54.14122!, 10.84724!)
    Me.lblVPC.StylePriority.UseFont = False
    Me.lblVPC.Text = "Cijena bez PDV"
    '
    'lblMPC
    '
    Me.lblMPC.CanGrow = False
    Me.lblMPC.Font = New System.Drawing.Font("Tahoma", 4.0!)
    Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 82.0!)
    Me.lblMPC.Name = "lblMPC"
    Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblMPC.SizeF = New System.Drawing.SizeF(52.14122!, 10.84724!)
    Me.lblMPC.StylePriority.UseFont = False
    Me.lblMPC.Text = "Cijena sa PDV"
    '
    'RMLabeleReport3x8AT
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail})
    Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.RmIzvjestaji1})
    Me.DataMember = "RobnoTablica"
    Me.DataSource = Me.RmIzvjestaji1
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Margins = New System.Drawing.Printing.Margins(50, 40, 40, 40)
    Me.PageHeight = 1169
    Me.PageWidth = 827
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.Version = "20.2"
    CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
  Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldBar As DevExpress.XtraReports.UI.XRBarCode
  Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldPakovanje As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldVPC As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents lblVPC As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents lblMPC As DevExpress.XtraReports.UI.XRLabel
End Class
