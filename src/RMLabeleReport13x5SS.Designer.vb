Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMLabeleReport13x5SS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblProizv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSlash = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblProizv, Me.lblSlash, Me.lblVPC, Me.lblKM, Me.fldVPC, Me.lblDok, Me.lblSifra, Me.lblNaziv, Me.fldJM})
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
        'lblProizv
        '
        Me.lblProizv.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblProizv.CanGrow = False
        Me.lblProizv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PR_NAZIV")})
        Me.lblProizv.Font = New System.Drawing.Font("Arial Narrow", 4.0!)
        Me.lblProizv.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 42.00001!)
        Me.lblProizv.Name = "lblProizv"
        Me.lblProizv.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 1, 0, 100.0!)
        Me.lblProizv.SizeF = New System.Drawing.SizeF(133.0!, 18.99999!)
        Me.lblProizv.StylePriority.UseBorders = False
        Me.lblProizv.StylePriority.UseFont = False
        Me.lblProizv.StylePriority.UsePadding = False
        Me.lblProizv.StylePriority.UseTextAlignment = False
        Me.lblProizv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSlash
        '
        Me.lblSlash.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSlash.CanGrow = False
        Me.lblSlash.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.lblSlash.LocationFloat = New DevExpress.Utils.PointFloat(108.0!, 61.0!)
        Me.lblSlash.Name = "lblSlash"
        Me.lblSlash.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 1, 0, 100.0!)
        Me.lblSlash.SizeF = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.lblSlash.StylePriority.UseBorders = False
        Me.lblSlash.StylePriority.UseFont = False
        Me.lblSlash.StylePriority.UsePadding = False
        Me.lblSlash.StylePriority.UseTextAlignment = False
        Me.lblSlash.Text = "/"
        Me.lblSlash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVPC
        '
        Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblVPC.CanGrow = False
        Me.lblVPC.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(5.000003!, 61.0!)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 1, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(26.99999!, 16.0!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UsePadding = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "VPC:"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKM
        '
        Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKM.CanGrow = False
        Me.lblKM.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(88.8674!, 61.0!)
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 1, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(19.13255!, 16.0!)
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UsePadding = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVPC
        '
        Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldVPC.CanGrow = False
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC", "{0:n2}")})
        Me.fldVPC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(31.99999!, 61.0!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 1, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(56.86742!, 16.0!)
        Me.fldVPC.StylePriority.UseBorders = False
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UsePadding = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "fldVPC"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDok
        '
        Me.lblDok.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblDok.CanGrow = False
        Me.lblDok.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(73.0!, 7.000012!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(65.0!, 13.0!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UsePadding = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.Text = "Ulaz: [RMZ_DOK]"
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblSifra.CanGrow = False
        Me.lblSifra.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.lblSifra.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 7.000001!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(68.0!, 13.00001!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.lblNaziv.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 20.00001!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 1, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(133.0!, 22.0!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.Text = "lblNaziv"
        '
        'fldJM
        '
        Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldJM.CanGrow = False
        Me.fldJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.fldJM.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.fldJM.LocationFloat = New DevExpress.Utils.PointFloat(114.0!, 61.0!)
        Me.fldJM.Name = "fldJM"
        Me.fldJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 1, 0, 100.0!)
        Me.fldJM.SizeF = New System.Drawing.SizeF(24.0!, 16.0!)
        Me.fldJM.StylePriority.UseBorders = False
        Me.fldJM.StylePriority.UseFont = False
        Me.fldJM.StylePriority.UsePadding = False
        Me.fldJM.StylePriority.UseTextAlignment = False
        Me.fldJM.Text = "fldJM"
        Me.fldJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        'RMLabeleReport13x5SS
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
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents fldJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents fldVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSlash As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProizv As DevExpress.XtraReports.UI.XRLabel
End Class
