Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport3x7I
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblJM, Me.lblUlaz, Me.lblNaziv, Me.lblTKM, Me.lblSifra, Me.lblKM, Me.lblMPC, Me.lblNaziv2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 407.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 10.0!
        Me.Detail.MultiColumn.ColumnWidth = 650.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblJM
        '
        Me.lblJM.BackColor = System.Drawing.Color.Black
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblJM.CanGrow = False
        Me.lblJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.lblJM.Dpi = 254.0!
        Me.lblJM.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJM.ForeColor = System.Drawing.Color.White
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(266.5945!, 320.04!)
        Me.lblJM.Multiline = True
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(86.25034!, 76.20004!)
        Me.lblJM.StylePriority.UseBackColor = False
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseForeColor = False
        Me.lblJM.StylePriority.UsePadding = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.CanGrow = False
        Me.lblUlaz.Dpi = 254.0!
        Me.lblUlaz.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(433.2819!, 0!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(214.9793!, 50.0!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseFont = False
        Me.lblUlaz.StylePriority.UsePadding = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "Ulaz: [RMZ_DOK]"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.lblNaziv.Dpi = 254.0!
        Me.lblNaziv.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.00002!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 0, 2, 0, 254.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(648.2612!, 90.0!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.Text = "lblNaziv"
        '
        'lblTKM
        '
        Me.lblTKM.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTKM.CanGrow = False
        Me.lblTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lblTKM.Dpi = 254.0!
        Me.lblTKM.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(232.1985!, 0!)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblTKM.SizeF = New System.Drawing.SizeF(201.0834!, 50.0!)
        Me.lblTKM.StylePriority.UseBorders = False
        Me.lblTKM.StylePriority.UseFont = False
        Me.lblTKM.StylePriority.UsePadding = False
        Me.lblTKM.StylePriority.UseTextAlignment = False
        Me.lblTKM.Text = "lblTKM"
        Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSifra
        '
        Me.lblSifra.BackColor = System.Drawing.Color.Black
        Me.lblSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.CanGrow = False
        Me.lblSifra.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.lblSifra.Dpi = 254.0!
        Me.lblSifra.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.ForeColor = System.Drawing.Color.White
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(232.1985!, 50.0!)
        Me.lblSifra.StylePriority.UseBackColor = False
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseForeColor = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblKM
        '
        Me.lblKM.BackColor = System.Drawing.Color.Black
        Me.lblKM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKM.CanGrow = False
        Me.lblKM.Dpi = 254.0!
        Me.lblKM.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKM.ForeColor = System.Drawing.Color.White
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 320.0401!)
        Me.lblKM.Multiline = True
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(266.5945!, 76.20004!)
        Me.lblKM.StylePriority.UseBackColor = False
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseForeColor = False
        Me.lblKM.StylePriority.UsePadding = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMPC
        '
        Me.lblMPC.BackColor = System.Drawing.Color.Black
        Me.lblMPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC.CanGrow = False
        Me.lblMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.lblMPC.Dpi = 254.0!
        Me.lblMPC.Font = New System.Drawing.Font("Trebuchet MS", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.ForeColor = System.Drawing.Color.White
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(352.8448!, 320.04!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 10, 0, 0, 254.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(295.4163!, 76.19998!)
        Me.lblMPC.StylePriority.UseBackColor = False
        Me.lblMPC.StylePriority.UseBorders = False
        Me.lblMPC.StylePriority.UseFont = False
        Me.lblMPC.StylePriority.UseForeColor = False
        Me.lblMPC.StylePriority.UsePadding = False
        Me.lblMPC.StylePriority.UseTextAlignment = False
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv2.CanGrow = False
        Me.lblNaziv2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV2")})
        Me.lblNaziv2.Dpi = 254.0!
        Me.lblNaziv2.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblNaziv2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 140.0!)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.lblNaziv2.SizeF = New System.Drawing.SizeF(648.2612!, 180.04!)
        Me.lblNaziv2.StylePriority.UseBorders = False
        Me.lblNaziv2.StylePriority.UseFont = False
        Me.lblNaziv2.StylePriority.UsePadding = False
        Me.lblNaziv2.Text = "lblNaziv2"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 65.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 65.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport3x7I
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(65, 65, 65, 65)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel

End Class
