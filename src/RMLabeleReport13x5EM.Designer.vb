<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport13x5EM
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

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPakovanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldBarCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.fldPakovanje, Me.XrLabel2, Me.lblTKM, Me.XrLabel1, Me.fldMPC, Me.XrLabel3, Me.fldBarCode, Me.XrLabel6, Me.lblKM})
        Me.Detail.HeightF = 83.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 5.0!
        Me.Detail.MultiColumn.ColumnWidth = 144.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel5.BorderColor = System.Drawing.Color.Black
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel5.BorderWidth = 1.0!
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.716614E-05!, 53.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(67.0!, 8.0!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorderColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldPakovanje
        '
        Me.fldPakovanje.BackColor = System.Drawing.Color.Transparent
        Me.fldPakovanje.BorderColor = System.Drawing.Color.Black
        Me.fldPakovanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPakovanje.BorderWidth = 1.0!
        Me.fldPakovanje.CanGrow = False
        Me.fldPakovanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_PAKOVANJE", "{0:n1}")})
        Me.fldPakovanje.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.fldPakovanje.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-07!, 61.0!)
        Me.fldPakovanje.Name = "fldPakovanje"
        Me.fldPakovanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPakovanje.SizeF = New System.Drawing.SizeF(22.0!, 20.00001!)
        Me.fldPakovanje.StylePriority.UseBackColor = False
        Me.fldPakovanje.StylePriority.UseBorderColor = False
        Me.fldPakovanje.StylePriority.UseBorders = False
        Me.fldPakovanje.StylePriority.UseBorderWidth = False
        Me.fldPakovanje.StylePriority.UseFont = False
        Me.fldPakovanje.StylePriority.UseTextAlignment = False
        Me.fldPakovanje.Text = "fldPakovanje"
        Me.fldPakovanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(69.99999!, 6.000001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(68.00001!, 16.0!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorderColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Ulaz: [RMZ_DOK]"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTKM
        '
        Me.lblTKM.BackColor = System.Drawing.Color.Transparent
        Me.lblTKM.BorderColor = System.Drawing.Color.Black
        Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblTKM.BorderWidth = 1.0!
        Me.lblTKM.CanGrow = False
        Me.lblTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lblTKM.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(1.716614E-05!, 45.00001!)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblTKM.SizeF = New System.Drawing.SizeF(67.0!, 8.0!)
        Me.lblTKM.StylePriority.UseBackColor = False
        Me.lblTKM.StylePriority.UseBorderColor = False
        Me.lblTKM.StylePriority.UseBorders = False
        Me.lblTKM.StylePriority.UseBorderWidth = False
        Me.lblTKM.StylePriority.UseFont = False
        Me.lblTKM.StylePriority.UsePadding = False
        Me.lblTKM.StylePriority.UseTextAlignment = False
        Me.lblTKM.Text = "lblTKM"
        Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.999999!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorderColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldMPC
        '
        Me.fldMPC.BackColor = System.Drawing.Color.Transparent
        Me.fldMPC.BorderColor = System.Drawing.Color.Black
        Me.fldMPC.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldMPC.BorderWidth = 1.0!
        Me.fldMPC.CanGrow = False
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(45.99999!, 61.0!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(65.0!, 20.0!)
        Me.fldMPC.StylePriority.UseBackColor = False
        Me.fldMPC.StylePriority.UseBorderColor = False
        Me.fldMPC.StylePriority.UseBorders = False
        Me.fldMPC.StylePriority.UseBorderWidth = False
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UsePadding = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel3.BorderColor = System.Drawing.Color.Black
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.BorderWidth = 1.0!
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.907349E-06!, 22.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(138.0!, 23.0!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorderColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'fldBarCode
        '
        Me.fldBarCode.BackColor = System.Drawing.Color.Transparent
        Me.fldBarCode.BorderColor = System.Drawing.Color.Black
        Me.fldBarCode.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldBarCode.BorderWidth = 1.0!
        Me.fldBarCode.CanGrow = False
        Me.fldBarCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_UNESENIBARKOD", "{0:n2}")})
        Me.fldBarCode.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.fldBarCode.LocationFloat = New DevExpress.Utils.PointFloat(67.75652!, 45.0!)
        Me.fldBarCode.Name = "fldBarCode"
        Me.fldBarCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldBarCode.SizeF = New System.Drawing.SizeF(70.24348!, 16.0!)
        Me.fldBarCode.StylePriority.UseBackColor = False
        Me.fldBarCode.StylePriority.UseBorderColor = False
        Me.fldBarCode.StylePriority.UseBorders = False
        Me.fldBarCode.StylePriority.UseBorderWidth = False
        Me.fldBarCode.StylePriority.UseFont = False
        Me.fldBarCode.StylePriority.UsePadding = False
        Me.fldBarCode.StylePriority.UseTextAlignment = False
        Me.fldBarCode.Text = "fldBarCode"
        Me.fldBarCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel6.BorderColor = System.Drawing.Color.Black
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.BorderWidth = 1.0!
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(21.99999!, 61.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorderColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKM
        '
        Me.lblKM.BackColor = System.Drawing.Color.Transparent
        Me.lblKM.BorderColor = System.Drawing.Color.Black
        Me.lblKM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKM.BorderWidth = 1.0!
        Me.lblKM.CanGrow = False
        Me.lblKM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(111.0!, 61.00001!)
        Me.lblKM.Multiline = True
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(27.00002!, 20.00001!)
        Me.lblKM.StylePriority.UseBackColor = False
        Me.lblKM.StylePriority.UseBorderColor = False
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseBorderWidth = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 40.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 20.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport13x5EM
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(48, 35, 40, 20)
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
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBarCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPakovanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
End Class
