' Layout of the fields PLRAD1Report declares: firm, month and the filler's data in the report header.
' The XrLabel captions have no known place or text (no sibling report shows them) and are created
' and named only.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLRAD1Report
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
        Me.txtMjesec = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSifDjelat = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel139 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel138 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDirektor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel137 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtObrazacPopunio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel136 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel135 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel134 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel133 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel123 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel122 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel124 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel132 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel143 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel144 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel145 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel125 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel126 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel127 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel128 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtMjesec, Me.txtNaziv, Me.txtJIB, Me.txtSifDjelat, Me.txtTel, Me.txtDatum, Me.txtEmail, Me.txtTel2, Me.txtDirektor, Me.txtObrazacPopunio})
        Me.ReportHeader.HeightF = 104.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtMjesec
        '
        Me.txtMjesec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtMjesec.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMjesec.Name = "txtMjesec"
        Me.txtMjesec.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtMjesec.StylePriority.UseFont = False
        '
        'txtNaziv
        '
        Me.txtNaziv.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtNaziv.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 0.0!)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtNaziv.StylePriority.UseFont = False
        '
        'txtJIB
        '
        Me.txtJIB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtJIB.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtJIB.StylePriority.UseFont = False
        '
        'txtSifDjelat
        '
        Me.txtSifDjelat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtSifDjelat.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 20.0!)
        Me.txtSifDjelat.Name = "txtSifDjelat"
        Me.txtSifDjelat.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtSifDjelat.StylePriority.UseFont = False
        '
        'txtTel
        '
        Me.txtTel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtTel.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtTel.StylePriority.UseFont = False
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtDatum.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 40.0!)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtDatum.StylePriority.UseFont = False
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtEmail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtEmail.StylePriority.UseFont = False
        '
        'txtTel2
        '
        Me.txtTel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtTel2.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 60.0!)
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtTel2.StylePriority.UseFont = False
        '
        'txtDirektor
        '
        Me.txtDirektor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtDirektor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.0!)
        Me.txtDirektor.Name = "txtDirektor"
        Me.txtDirektor.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtDirektor.StylePriority.UseFont = False
        '
        'txtObrazacPopunio
        '
        Me.txtObrazacPopunio.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtObrazacPopunio.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 80.0!)
        Me.txtObrazacPopunio.Name = "txtObrazacPopunio"
        Me.txtObrazacPopunio.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtObrazacPopunio.StylePriority.UseFont = False
        '
        'XrLabel139
        '
        Me.XrLabel139.Name = "XrLabel139"
        '
        'XrLabel138
        '
        Me.XrLabel138.Name = "XrLabel138"
        '
        'XrLabel137
        '
        Me.XrLabel137.Name = "XrLabel137"
        '
        'XrLabel136
        '
        Me.XrLabel136.Name = "XrLabel136"
        '
        'XrLabel135
        '
        Me.XrLabel135.Name = "XrLabel135"
        '
        'XrLabel134
        '
        Me.XrLabel134.Name = "XrLabel134"
        '
        'XrLabel133
        '
        Me.XrLabel133.Name = "XrLabel133"
        '
        'XrLabel123
        '
        Me.XrLabel123.Name = "XrLabel123"
        '
        'XrLabel122
        '
        Me.XrLabel122.Name = "XrLabel122"
        '
        'XrLabel124
        '
        Me.XrLabel124.Name = "XrLabel124"
        '
        'XrLabel132
        '
        Me.XrLabel132.Name = "XrLabel132"
        '
        'XrLabel143
        '
        Me.XrLabel143.Name = "XrLabel143"
        '
        'XrLabel144
        '
        Me.XrLabel144.Name = "XrLabel144"
        '
        'XrLabel145
        '
        Me.XrLabel145.Name = "XrLabel145"
        '
        'XrLabel125
        '
        Me.XrLabel125.Name = "XrLabel125"
        '
        'XrLabel126
        '
        Me.XrLabel126.Name = "XrLabel126"
        '
        'XrLabel127
        '
        Me.XrLabel127.Name = "XrLabel127"
        '
        'XrLabel128
        '
        Me.XrLabel128.Name = "XrLabel128"
        '
        'PLRAD1Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.DataMember = "RAD1"
        Me.DataSource = Me.DS_Reports1
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
