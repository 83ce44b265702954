' Builds an A4 sheet of price labels, three across, from item rows fetched from the CloudRM
' service. The constructor first builds the designer layout, then loads rows either by document or
' from a caller table. It then reshapes them in a fixed order: barcodes taken from the caller
' table, the optional swap of the two price columns, rows for caller items the service did not
' return, copies so that each printed label has its own row, and barcode lookups for rows still
' without one. The finished table is copied into RmIzvjestaji1, whose RobnoTablica table the
' report's DataMember and the bindings read. A service failure or warning ends the constructor
' before that copy.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

''' <summary>
''' Label sheet of 3 columns by 8 rows. Across: 827 - 50 - 40 = 737 units are free, and 3 x 242 + 2
''' x 4 = 734 fits. Down: 1169 - 44 - 40 = 1085 units are free, and 8 x 131 = 1048 fits while 9 rows
''' would not. Labels are sorted by RMS_SIFRA.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class RMLabeleReport3x8Bar
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.fldBar = New DevExpress.XtraReports.UI.XRBarCode()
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
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.Detail.HeightF = 131.0!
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
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMPC, Me.lblVPC, Me.fldBar, Me.lblTKM, Me.lblKM, Me.fldVPC, Me.fldMPC, Me.XrLabel6, Me.fldPakovanje, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(240.3333!, 126.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'fldBar
        '
        Me.fldBar.AutoModule = True
        Me.fldBar.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldBar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_UNESENIBARKOD")})
        Me.fldBar.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 46.24999!)
        Me.fldBar.Name = "fldBar"
        Me.fldBar.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.fldBar.ShowText = False
        Me.fldBar.SizeF = New System.Drawing.SizeF(239.3333!, 18.75!)
        Me.fldBar.StylePriority.UseBorders = False
        Me.fldBar.Symbology = EAN13Generator1
        Me.fldBar.Text = "1111111111111"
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
        Me.fldMPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrLabel3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 25.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(239.3333!, 21.24998!)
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
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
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
        'RMLabeleReport3x8Bar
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
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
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
    ''' <summary>
    ''' The report's DataSource. The constructor clears its tables and adds the prepared copy, so
    ''' the table it adds must be named RobnoTablica.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Draws an EAN-13 symbol from RMS_UNESENIBARKOD with the digits hidden. The constructor fills
    ''' that column for rows that arrive without a value.
    ''' </summary>
    Friend WithEvents fldBar As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents lblVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPC As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Loads label rows either for document RMZ_ID, when DT is Nothing, or for the items in DT. It
    ''' then fills the price columns and makes one row per printed label.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim NS As New DataSet("Izvjestaji1")
        ' A new client is made for each report. It is closed after a successful call and aborted
        ' in the Catch blocks.
        Dim CRM As New CloudRM.CloudRMClient
        ' Starts empty and is handed to the service call. A non-empty value afterwards stops the
        ' constructor.
        Dim KolFilterStr As String = String.Empty
        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint is resolved by the service name "CloudRM" at run time rather than taken
        ' from configuration.
        CRM.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' RED and Z are reused as the loop counters of every step below.
        Dim RED As Integer
        Dim Z As Integer

        Dim SABE As String

        ' Without a caller table, rows come from the document RMZ_ID, sorted by Sort. With a
        ' table, they come from its items for store Sklad and the VS setting.
        If DT Is Nothing Then
            Try
                Dim S As String = ""
                Dim S2 As String = ""
                ' The sort text is sent to the service encrypted, with S2 placed in front of it.
                S = EncryptString(Sort, S2)
                S = S2 & S
                NS = CRM.PrintReports(gFirmaGUID, RMZ_ID, S, KolFilterStr)
                CRM.Close()
                ' A non-empty KolFilterStr from the service is shown as a warning, and Exit Sub
                ' skips every step below.
                If Not String.IsNullOrEmpty(KolFilterStr) Then
                    WarningMessage(KolFilterStr)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort rather than Close is used on failure. The Exit Sub leaves RmIzvjestaji1
                ' without the rows loaded here.
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DSS As New DataSet("DS")
                Dim DTTMP As New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is added and the caller's
                ' table is left untouched.
                DTTMP = DT.Copy
                DTTMP.TableName = "DT"
                DSS.Tables.Add(DTTMP)
                NS = CRM.PrintReports_Labele(gFirmaGUID, DSS, Sklad, VS, KolFilterStr)
                CRM.Close()
                ' The temporary DataSet is only needed for the call, so it is disposed right away.
                DSS.Dispose()
                If Not String.IsNullOrEmpty(KolFilterStr) Then
                    WarningMessage(KolFilterStr)
                    Exit Sub
                End If

            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x8Bar", ex.ToString)
                Exit Sub
            End Try
        End If

        SABE = ""
        ' This step reads DT.Rows, so it needs a caller table.
        If PozivIzPomDok = True Then
            For Z = 0 To NS.Tables(0).Rows.Count - 1
                For RED = 0 To DT.Rows.Count - 1

                    ' Only the first DT row with the same code supplies the barcode.
                    If NS.Tables(0).Rows(Z).Item("RMS_SIFRA") = DT.Rows(RED).Item("SKC_SIFRA") Then
                        NS.Tables(0).Rows(Z).Item("RMS_UNESENIBARKOD") = DT.Rows(RED).Item("UNESENIBARKOD")
                        Exit For
                    End If

                Next
            Next
        End If

        ' Accepting here marks the barcode edits as unchanged before any rows are added or copied.
        NS.AcceptChanges()

        ' With VS 2 only the number format changes. Any other VS swaps the columns unless KaoMPC
        ' is set. For example, if gZ is 3, the format becomes "{0:n3}".
        Select Case VS
            Case 2
                fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                ' The two price columns and their captions are swapped together, so the large
                ' fldMPC field shows the value that came in RMS_VPC.
                If KaoMPC = False Then
                    ' zamjena 2 kolone
                    Dim VPC As Decimal
                    For Z = 0 To NS.Tables(0).Rows.Count - 1
                        VPC = NS.Tables(0).Rows(Z).Item("RMS_VPC")
                        NS.Tables(0).Rows(Z).Item("RMS_VPC") = NS.Tables(0).Rows(Z).Item("RMS_MPC")
                        NS.Tables(0).Rows(Z).Item("RMS_MPC") = VPC
                    Next
                    NS.AcceptChanges()
                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    ' After the swap, the large fldMPC field uses the gZ decimals, while fldVPC
                    ' keeps two.
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                    ' SABE holds one caption while lblMPC and lblVPC trade texts, so each caption
                    ' follows its value.
                    SABE = lblMPC.Text
                    lblMPC.Text = lblVPC.Text
                    lblVPC.Text = SABE
                End If
        End Select

        ' Runs after the swap, so the rows added here must already be in the arrangement chosen
        ' above.
        If Not DT Is Nothing Then
            'dodaj specifikacijske stavke koje ne postoje u tablici RMS
            Dim Nasao As Boolean = False
            ' The key order (store, item code) must match the primary key of cacheSkladCijene.
            ' Items missing from the cache get no label.
            Dim newresult2(1) As Object
            Dim RowSifU As DataRow
            Dim RowSif As DataRow
            For Z = 0 To DT.Rows.Count - 1
                Nasao = False
                For RED = 0 To NS.Tables(0).Rows.Count - 1
                    ' Items are matched on their code, as in the price cache and the copying below.
                    If DT.Rows(Z).Item("SKC_SIFRA") = NS.Tables(0).Rows(RED).Item("RMS_SIFRA") Then
                        Nasao = True
                        Exit For
                    End If
                Next
                If Nasao = False Then
                    newresult2(0) = Sklad
                    newresult2(1) = DT.Rows(Z).Item("SKC_SIFRA")
                    RowSif = classCjenovnik.cacheSkladCijene.Rows.Find(newresult2)
                    If Not RowSif Is Nothing Then
                        RowSifU = NS.Tables(0).NewRow
                        RowSifU.Item("RMS_SIFRA") = RowSif.Item("SKC_SIFRA")
                        ' RMZ_DOK and RMZ_TKM get a single space, so XrLabel2 and lblTKM print no
                        ' document data for these rows.
                        RowSifU.Item("RMZ_DOK") = " "
                        RowSifU.Item("ART_NAZIV") = RowSif.Item("ART_NAZIV")
                        RowSifU.Item("RMZ_TKM") = " "
                        RowSifU.Item("RMS_UNESENIBARKOD") = ""
                        RowSifU.Item("ART_PAKOVANJE") = 1
                        RowSifU.Item("ART_JM") = RowSif.Item("ART_JM")
                        ' When the swap ran, the price with tax goes into RMS_VPC and the one
                        ' without into RMS_MPC, which matches the swapped service rows. With VS 2
                        ' or KaoMPC, they keep the service order.
                        RowSifU.Item("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, RowSif.Item("SKC_CIJENASA"), RowSif.Item("SKC_CIJENABEZ"))
                        RowSifU.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, RowSif.Item("SKC_CIJENABEZ"), RowSif.Item("SKC_CIJENASA"))
                        NS.Tables(0).Rows.Add(RowSifU)
                    End If
                End If
            Next

        End If

        ' With DT given, this step and the quantity step below can both run. The quantity step
        ' then also copies the rows made here. For example, 3 package rows of an item with KOL 2
        ' become 6 rows.
        If isPaketi Then
            'kolicine umnozavanje po PAKOVANJE
            For Z = 0 To NS.Tables(0).Rows.Count - 1
                ' Rows with zero quantity keep a single label. A package of 0 is set to 1 so the
                ' division below cannot fail.
                If NullToNula(NS.Tables(0).Rows(Z).Item("RMS_ULAZ")) + NullToNula(NS.Tables(0).Rows(Z).Item("RMS_IZLAZ")) <> 0D Then
                    If NS.Tables(0).Rows(Z).Item("ART_PAKOVANJE") = 0D Then NS.Tables(0).Rows(Z).Item("ART_PAKOVANJE") = 1
                    ' The row itself is the first label, so the loop starts at 2. For example, a
                    ' quantity of 12 with a package of 4 gives 3 labels, which is 2 copies added.
                    For RED = 2 To CInt(Math.Ceiling(CInt(NS.Tables(0).Rows(Z).Item("RMS_ULAZ") + NS.Tables(0).Rows(Z).Item("RMS_IZLAZ")) / NS.Tables(0).Rows(Z).Item("ART_PAKOVANJE")))
                        ' The loop bound is read once, so copies appended here are not expanded
                        ' again in this loop. With isKolicinske also set for a document the
                        ' quantity step does not run.
                        NS.Tables(0).ImportRow(NS.Tables(0).Rows(Z))
                    Next

                End If
            Next

        End If

        ' For a document, the package count and the quantity count exclude each other. For a
        ' caller table, KOL from DT drives the copies.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For Z = 0 To NS.Tables(0).Rows.Count - 1
                    ' For VD 72, the label count comes from RMS_ZAVISNI_NIV instead of the
                    ' quantities.
                    If VD = 72 Then
                        If CInt(NS.Tables(0).Rows(Z).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            ' A value of 5 gives 4 copies and 5 labels. A value of 1 or less adds
                            ' none.
                            For RED = 2 To NS.Tables(0).Rows(Z).Item("RMS_ZAVISNI_NIV")
                                NS.Tables(0).ImportRow(NS.Tables(0).Rows(Z))
                            Next
                        End If
                    Else
                        If NS.Tables(0).Rows(Z).Item("RMS_ULAZ") + NS.Tables(0).Rows(Z).Item("RMS_IZLAZ") <> 0D Then
                            ' A sum of 3 gives 2 copies. A negative sum leaves the loop empty,
                            ' since the end is below 2.
                            For RED = 2 To NS.Tables(0).Rows(Z).Item("RMS_ULAZ") + NS.Tables(0).Rows(Z).Item("RMS_IZLAZ")
                                NS.Tables(0).ImportRow(NS.Tables(0).Rows(Z))
                            Next

                        End If
                    End If
                Next
            Else
                For Z = 0 To NS.Tables(0).Rows.Count - 1
                    For RED = 0 To DT.Rows.Count - 1
                        If NS.Tables(0).Rows(Z).Item("RMS_SIFRA") = DT.Rows(RED).Item("SKC_SIFRA") Then
                            ' A row matching several DT rows is copied once for each of them.
                            For X As Object = 2 To DT.Rows(RED).Item("KOL")
                                NS.Tables(0).ImportRow(NS.Tables(0).Rows(Z))
                            Next
                        End If
                    Next
                Next

            End If

        End If

        ' The count now includes every copy, so each row without a barcode is looked up.
        For RED = 0 To NS.Tables(0).Rows.Count - 1
            ' This runs after the copies are made, so each copy looks up its barcode separately.
            If NullToPrazno(NS.Tables(0).Rows(RED).Item("RMS_UNESENIBARKOD")) = "" Then
                ' One lookup object is created and disposed for each row that still lacks a
                ' barcode.
                Dim AB As New classArtikalBarkodovi(NS.Tables(0).Rows(RED).Item("RMS_SIFRA"))
                NS.Tables(0).Rows(RED).Item("RMS_UNESENIBARKOD") = AB.DajPrviBarKod_LINQ()
                AB.Dispose()
            End If
        Next


        NS.AcceptChanges()

        ' The designer's tables are removed first, so the report sees only the prepared
        ' RobnoTablica copy.
        RmIzvjestaji1.Tables.Clear()
        ' A copy is needed because NS is disposed next. The table name must stay "RobnoTablica" to
        ' match DataMember and the bindings.
        RmIzvjestaji1.Tables.Add(NS.Tables("RobnoTablica").Copy)
        NS.Dispose()

        ' The same text is set on every label, because lblKM has no data binding.
        lblKM.Text = GetFirma.DomVal
        ' This overrides the designer's one-decimal package format.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' Clears the drawn borders of each bordered control. XrPanel1 and the two small price
        ' captions have none to begin with.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldBar.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If

    End Sub

End Class
