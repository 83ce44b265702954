''' <summary>
''' Detail band layout: usable width is 827 - 20 - 20 = 787, and 4 columns of 192 with 3 gaps of 6
''' take 786, so four labels fit across. Usable height is 1169 - 48 - 40 = 1081, and 9 rows of 118
''' take 1062. Rows sort by RMS_SIFRA, so copies of one item print next to each other.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RMLabeleReport4x9B
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds a sheet of item labels, one Detail band per row of the RobnoTablica table. The
    ''' constructor first runs InitializeComponent, then gets a DataSet from the CloudRM service,
    ''' either by document id with an encrypted sort string or by sending a copy of a passed-in item
    ''' list. It then reworks that data in a fixed order: an optional price swap, rows added from
    ''' the price cache, extra row copies per package or quantity, and finally a copy of
    ''' RobnoTablica placed into RmIzvjestaji1, the report's DataSource. Any service error or
    ''' message returns early, so the report keeps the designer's empty dataset. Caption, format and
    ''' border changes act on the controls, so they apply to every label printed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' lblKM and lblVPC have no data binding; the constructor sets their caption text, and the two
    ''' captions swap places when the prices are swapped.
    ''' </summary>
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' fldVPC and fldMPC stay bound to RMS_VPC and RMS_MPC; the constructor may swap the values
    ''' inside those columns instead of changing the bindings.
    ''' </summary>
    Friend WithEvents fldVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrLabel3 is bound to ART_NAZIV and spans both halves of the label, XrLabel2 prints "Ulaz:"
    ''' followed by RMZ_DOK, and XrLabel1 prints RMS_SIFRA.
    ''' </summary>
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The constructor clears this dataset's tables and adds a copy of the service's RobnoTablica,
    ''' so the table the report reads at print time comes from the service.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldkatBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldGrupa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldProizv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPakovanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVPC As DevExpress.XtraReports.UI.XRLabel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPakovanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldProizv = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldkatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblVPC, Me.lblJM, Me.fldPakovanje, Me.fldGrupa, Me.fldProizv, Me.fldkatBr, Me.XrLabel2, Me.lblTKM, Me.XrLabel1, Me.XrLabel3, Me.fldVPC, Me.lblKM, Me.fldMPC})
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
        'lblVPC
        '
        Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblVPC.CanGrow = False
        Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 52.99997!)
        Me.lblVPC.Multiline = True
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(49.74972!, 9.930538!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "lblVPC"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJM
        '
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblJM.CanGrow = False
        Me.lblJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(144.0021!, 89.99999!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(32.28926!, 12.0!)
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPakovanje
        '
        Me.fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldPakovanje.CanGrow = False
        Me.fldPakovanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_PAKOVANJE", "{0:n1}")})
        Me.fldPakovanje.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.fldPakovanje.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 89.99998!)
        Me.fldPakovanje.Name = "fldPakovanje"
        Me.fldPakovanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPakovanje.SizeF = New System.Drawing.SizeF(38.00219!, 12.0!)
        Me.fldPakovanje.StylePriority.UseBorders = False
        Me.fldPakovanje.StylePriority.UseFont = False
        Me.fldPakovanje.StylePriority.UseTextAlignment = False
        Me.fldPakovanje.Text = "fldPakovanje"
        Me.fldPakovanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldGrupa
        '
        Me.fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.fldGrupa.CanGrow = False
        Me.fldGrupa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.AGP_NAZIV")})
        Me.fldGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldGrupa.LocationFloat = New DevExpress.Utils.PointFloat(21.19791!, 52.99997!)
        Me.fldGrupa.Name = "fldGrupa"
        Me.fldGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.fldGrupa.SizeF = New System.Drawing.SizeF(79.99997!, 34.99999!)
        Me.fldGrupa.StylePriority.UseBorders = False
        Me.fldGrupa.StylePriority.UseFont = False
        Me.fldGrupa.StylePriority.UsePadding = False
        Me.fldGrupa.StylePriority.UseTextAlignment = False
        Me.fldGrupa.Text = "fldGrupa"
        Me.fldGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldProizv
        '
        Me.fldProizv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldProizv.CanGrow = False
        Me.fldProizv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_NAZIV")})
        Me.fldProizv.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldProizv.LocationFloat = New DevExpress.Utils.PointFloat(21.19791!, 87.99999!)
        Me.fldProizv.Name = "fldProizv"
        Me.fldProizv.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.fldProizv.SizeF = New System.Drawing.SizeF(79.99995!, 14.0!)
        Me.fldProizv.StylePriority.UseBorders = False
        Me.fldProizv.StylePriority.UseFont = False
        Me.fldProizv.StylePriority.UsePadding = False
        Me.fldProizv.StylePriority.UseTextAlignment = False
        Me.fldProizv.Text = "fldProizv"
        Me.fldProizv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldkatBr
        '
        Me.fldkatBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldkatBr.CanGrow = False
        Me.fldkatBr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.fldkatBr.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldkatBr.LocationFloat = New DevExpress.Utils.PointFloat(21.19791!, 39.97916!)
        Me.fldkatBr.Name = "fldkatBr"
        Me.fldkatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.fldkatBr.SizeF = New System.Drawing.SizeF(80.0!, 13.02082!)
        Me.fldkatBr.StylePriority.UseBorders = False
        Me.fldkatBr.StylePriority.UseFont = False
        Me.fldkatBr.StylePriority.UsePadding = False
        Me.fldkatBr.Text = "fldkatBr"
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 9.999998!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(77.09356!, 11.00001!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Ulaz: [RMZ_DOK]"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTKM
        '
        Me.lblTKM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblTKM.CanGrow = False
        Me.lblTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lblTKM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 39.97916!)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.lblTKM.SizeF = New System.Drawing.SizeF(77.09356!, 13.02081!)
        Me.lblTKM.StylePriority.UseBorders = False
        Me.lblTKM.StylePriority.UseFont = False
        Me.lblTKM.StylePriority.UsePadding = False
        Me.lblTKM.StylePriority.UseTextAlignment = False
        Me.lblTKM.Text = "lblTKM"
        Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(21.19791!, 9.999998!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(79.99998!, 11.00001!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(21.19791!, 20.99999!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 2, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(157.0936!, 18.97917!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'fldVPC
        '
        Me.fldVPC.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldVPC.CanGrow = False
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC", "{0:n2}")})
        Me.fldVPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 52.99997!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 1, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(77.09356!, 15.0!)
        Me.fldVPC.StylePriority.UseBorders = False
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UsePadding = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "fldVPC"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblKM
        '
        Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblKM.CanGrow = False
        Me.lblKM.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 67.99997!)
        Me.lblKM.Multiline = True
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(49.74972!, 9.930542!)
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldMPC
        '
        Me.fldMPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldMPC.CanGrow = False
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(101.1979!, 67.99997!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(77.09356!, 34.00002!)
        Me.fldMPC.StylePriority.UseBorders = False
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UsePadding = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        'RMLabeleReport4x9B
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

    ''' <summary>
    ''' DT, when given, makes the item list the data source instead of the document RMZ_ID; its
    ''' SKC_SIFRA column is matched against RMS_SIFRA and its KOL column sets copy counts. Sort is
    ''' only used on the document path, and VD only in the quantity pass.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        ' Credentials and endpoint are set before either service call is made.
        Dim client As New CloudRM.CloudRMClient()
        Dim poruka As String = String.Empty

        client.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))

        Dim i As Integer
        Dim vpc As Decimal
        Dim j, k As Integer
        Dim sortEnc, kljuc As String
        Dim dsUlaz As DataSet
        Dim dtUlaz As DataTable

        If DT Is Nothing Then
            Try
                sortEnc = ""
                kljuc = ""
                ' Whatever kljuc holds after EncryptString is sent in front of the encrypted sort
                ' text.
                sortEnc = modPomocneFunkcije.EncryptString(Sort, kljuc)
                sortEnc = kljuc & sortEnc

                ds = client.PrintReports(modConstants.gFirmaGUID, RMZ_ID, sortEnc, poruka)
                client.Close()

                ' A non-empty poruka after the call counts as a failure, even if a dataset came
                ' back.
                If Not String.IsNullOrEmpty(poruka) Then
                    modPomocneFunkcije.WarningMessage(poruka)
                    ' Returning here leaves the report bound to the empty designer dataset.
                    Return
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a channel that has faulted cannot be
                ' closed normally.
                client.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Return
            End Try
        Else
            Try
                dsUlaz = New DataSet("DS")
                dtUlaz = New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is renamed and added,
                ' which leaves the caller's DT unchanged.
                dtUlaz = DT.Copy
                dtUlaz.TableName = "DT"
                dsUlaz.Tables.Add(dtUlaz)

                ds = client.PrintReports_Labele(modConstants.gFirmaGUID, dsUlaz, Sklad, VS, poruka)
                client.Close()
                dsUlaz.Dispose()

                If Not String.IsNullOrEmpty(poruka) Then
                    modPomocneFunkcije.WarningMessage(poruka)
                    Return
                End If
            Catch ex As Exception
                client.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Return
            End Try
        End If

        ' These captions are the defaults and hold for VS 2 or when KaoMPC is set.
        lblVPC.Text = modMain.GetFirma.DomVal & " VPC"
        lblKM.Text = modMain.GetFirma.DomVal & " MPC"

        ' VS 2 keeps the service's price columns and only sets the VPC decimals from gZ.
        ' Otherwise, unless KaoMPC is set, each row's prices swap so the large bold field shows
        ' VPC, and the captions swap to match.
        Select Case VS
            Case 2
                ' VS 2 changes only the VPC field's decimal count; the MPC field keeps the
                ' designer's two decimals.
                fldVPC.DataBindings(0).FormatString = "{0:n" & CInt(modConstants.gZ) & "}"
            Case Else
                If Not KaoMPC Then
                    ' Example: a row with RMS_VPC 10 and RMS_MPC 12.10 becomes RMS_VPC 12.10 and
                    ' RMS_MPC 10, so the large bold fldMPC prints 10.
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        vpc = CDec(ds.Tables(0).Rows(i)("RMS_VPC"))
                        ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
                        ds.Tables(0).Rows(i)("RMS_MPC") = vpc
                    Next
                    ' The swap is committed so the edited rows carry no pending changes into the
                    ' later copying.
                    ds.AcceptChanges()

                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    fldMPC.DataBindings(0).FormatString = "{0:n" & CInt(modConstants.gZ) & "}"
                    lblVPC.Text = modMain.GetFirma.DomVal & " MPC"
                    lblKM.Text = modMain.GetFirma.DomVal & " VPC"
                End If
        End Select

        ' Items in the chosen list that the service did not return are matched by code.
        ' They are added from the price cache. Items missing from the cache
        ' get no label. These rows come after the swap, so their prices are swapped the same way here.
        If DT IsNot Nothing Then
            Dim nadjen As Boolean = False
            Dim drNovi, drCijena As DataRow
            ' Find takes the values in key column order: warehouse first, then code.
            Dim kljucevi(1) As Object

            For i = 0 To DT.Rows.Count - 1
                nadjen = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    ' Each list item is checked against every service row, so the work grows with
                    ' list length times row count.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        nadjen = True
                        Exit For
                    End If
                Next

                If Not nadjen Then
                    kljucevi(0) = Sklad
                    kljucevi(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find needs the cache table's primary key to be warehouse plus code; kljucevi
                    ' is reused for each item, and both slots are overwritten each time.
                    drCijena = classCjenovnik.cacheSkladCijene.Rows.Find(kljucevi)
                    If drCijena IsNot Nothing Then
                        drNovi = ds.Tables(0).NewRow
                        drNovi("RMS_SIFRA") = drCijena("SKC_SIFRA")
                        ' A single space fills text columns that have no cache source, so XrLabel2
                        ' prints "Ulaz: " with no document and lblTKM prints blank.
                        drNovi("RMZ_DOK") = " "
                        drNovi("ART_NAZIV") = drCijena("ART_NAZIV")
                        drNovi("RMZ_TKM") = " "
                        drNovi("RMS_UNESENIBARKOD") = " "
                        drNovi("ART_PAKOVANJE") = 1
                        drNovi("ART_JM") = drCijena("ART_JM")
                        ' This condition holds exactly when the Case Else swap ran, so cache rows
                        ' match the swapped service rows: SKC_CIJENASA goes into RMS_VPC.
                        If VS <> 2 AndAlso Not KaoMPC Then
                            drNovi("RMS_VPC") = drCijena("SKC_CIJENASA")
                            drNovi("RMS_MPC") = drCijena("SKC_CIJENABEZ")
                        Else
                            drNovi("RMS_VPC") = drCijena("SKC_CIJENABEZ")
                            drNovi("RMS_MPC") = drCijena("SKC_CIJENASA")
                        End If
                        ds.Tables(0).Rows.Add(drNovi)
                    End If
                End If
            Next
        End If

        ' The For upper bound is read once, so rows appended by ImportRow are not expanded again.
        ' The row itself is the first label, which is why copies start at 2.
        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size becomes 1 so the division below cannot be by zero.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    ' Only the sum is rounded by CInt; the quotient is rounded up. Example: 12
                    ' in, package 5 gives 12 / 5 = 2.4, so two copies are made, giving 3 labels.
                    For j = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ' ImportRow appends a copy with the same values; the RMS_SIFRA sort then
                        ' prints it beside the original.
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the count comes from RMS_ZAVISNI_NIV instead of ULAZ + IZLAZ.
                    If VD = 72 Then
                        ' Example: RMS_ZAVISNI_NIV 3 adds two copies, giving 3 labels; 0 or less
                        ' adds none, and the row still prints once.
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    ElseIf ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                        ' Example: 5 in and 0 out adds four copies. A negative sum gives a For
                        ' bound below 2, so no copies are added.
                        For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                            ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                        Next
                    End If
                Next
            Else
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' Each list entry with a matching code adds KOL - 1 copies, so duplicate
                    ' entries add up.
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            ' Example: KOL 3 adds two copies; KOL 1 or 0 adds none.
                            For k = 2 To CInt(DT.Rows(j)("KOL"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' This commits the added and copied rows before RobnoTablica is copied into the report's
        ' dataset.
        ds.AcceptChanges()

        ' Removing the designer tables first avoids a name clash when the RobnoTablica copy is
        ' added.
        RmIzvjestaji1.Tables.Clear()
        ' The report binds to RobnoTablica, so the service must return a table with that name.
        ' Copying it lets ds be disposed.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' This replaces the designer's one-decimal format with whole numbers.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the border from every bound field and caption, including lblKM, lblJM
        ' and fldPakovanje, which the designer already draws without borders.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldkatBr.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
