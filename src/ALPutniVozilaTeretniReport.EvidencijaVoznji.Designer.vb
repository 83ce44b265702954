Partial Public Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.XrLabel32.Text = "Prezime i ime ostalih osoba koje se prevoze"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel32.WordWrap = False
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Dpi = 254.0!
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(1981.588!, 174.6249!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(424.6901!, 31.20833!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Javni ili prijevoz za vlastite potrebe"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(160.5139!, 1905.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(985.7615!, 50.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "EVIDENCIJA KORIŠTENJA AUTOMOBILA"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel4.WordWrap = False
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(24.99998!, 1955.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12, Me.XrTableRow19, Me.XrTableRow20, Me.XrTableRow21, Me.XrTableRow30, Me.XrTableRow29, Me.XrTableRow28, Me.XrTableRow27, Me.XrTableRow26, Me.XrTableRow25, Me.XrTableRow24, Me.XrTableRow23, Me.XrTableRow22, Me.XrTableRow31, Me.XrTableRow32, Me.XrTableRow33})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(2716.84!, 1748.86!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell130, Me.XrTableCell131, Me.XrTableCell124, Me.XrTableCell132})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 0.4005571200208599R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.Angle = 90.0!
        Me.XrTableCell130.Dpi = 254.0!
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.Text = "Datum"
        Me.XrTableCell130.Weight = 0.11160021057672001R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.Text = "XrTableCell131"
        Me.XrTableCell131.Weight = 0.4597928644129467R
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable4.Dpi = 254.0!
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(3.433228E-05!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14, Me.XrTableRow15})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(412.0!, 167.4714!)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell150})
        Me.XrTableRow14.Dpi = 254.0!
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 0.6492151862444309R
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.StylePriority.UseBorders = False
        Me.XrTableCell150.Text = "Stanje brojila (km)"
        Me.XrTableCell150.Weight = 2.86009987025445R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell152, Me.XrTableCell153})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 0.9498882140371727R
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.StylePriority.UseBorders = False
        Me.XrTableCell152.Text = "Početno"
        Me.XrTableCell152.Weight = 1.4300498959996688R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.StylePriority.UseBorders = False
        Me.XrTableCell153.Text = "Krajnje"
        Me.XrTableCell153.Weight = 1.4300499742547812R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.Text = "Relacija kretanja od ....... do ......."
        Me.XrTableCell124.Weight = 0.5022009436689305R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Text = "XrTableCell132"
        Me.XrTableCell132.Weight = 1.9584051481542901R
        '
        'XrTable5
        '
        Me.XrTable5.Dpi = 254.0!
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(8.010864E-05!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow16})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1754.84!, 168.8596!)
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell129})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.43562076467609806R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell129.Dpi = 254.0!
        Me.XrTableCell129.Name = "XrTableCell129"
        Me.XrTableCell129.StylePriority.UseBorders = False
        Me.XrTableCell129.StylePriority.UseTextAlignment = False
        Me.XrTableCell129.Text = "V R I J E M E"
        Me.XrTableCell129.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell129.Weight = 3.0R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell134, Me.XrTableCell126, Me.XrTableCell135})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.1634826356055052R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Angle = 90.0!
        Me.XrTableCell134.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell134.Dpi = 254.0!
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.StylePriority.UseBorders = False
        Me.XrTableCell134.Text = "polaska sat/min"
        Me.XrTableCell134.Weight = 0.11281270142361154R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.Angle = 90.0!
        Me.XrTableCell126.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell126.Dpi = 254.0!
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.StylePriority.UseBorders = False
        Me.XrTableCell126.Text = "dolaska sat/min"
        Me.XrTableCell126.Weight = 0.11281268931314425R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10, Me.XrTable9, Me.XrTable8, Me.XrTable7, Me.XrTable6})
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Text = "XrTableCell135"
        Me.XrTableCell135.Weight = 2.774374609263244R
        '
        'XrTable10
        '
        Me.XrTable10.Dpi = 254.0!
        Me.XrTable10.LocationFloat = New DevExpress.Utils.PointFloat(1250.0!, 0.0!)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow55, Me.XrTableRow56})
        Me.XrTable10.SizeF = New System.Drawing.SizeF(371.0208!, 121.4712!)
        '
        'XrTableRow55
        '
        Me.XrTableRow55.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell513})
        Me.XrTableRow55.Dpi = 254.0!
        Me.XrTableRow55.Name = "XrTableRow55"
        Me.XrTableRow55.Weight = 0.5168710307731058R
        '
        'XrTableCell513
        '
        Me.XrTableCell513.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell513.Dpi = 254.0!
        Me.XrTableCell513.Name = "XrTableCell513"
        Me.XrTableCell513.StylePriority.UseBorders = False
        Me.XrTableCell513.Text = "Čekanje na utovar i istovar"
        Me.XrTableCell513.Weight = 1.0576194908622527R
        '
        'XrTableRow56
        '
        Me.XrTableRow56.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell514, Me.XrTableCell515, Me.XrTableCell516})
        Me.XrTableRow56.Dpi = 254.0!
        Me.XrTableRow56.Name = "XrTableRow56"
        Me.XrTableRow56.Weight = 0.9662534671350621R
        '
        'XrTableCell514
        '
        Me.XrTableCell514.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell514.Dpi = 254.0!
        Me.XrTableCell514.Name = "XrTableCell514"
        Me.XrTableCell514.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell514.StylePriority.UseBorders = False
        Me.XrTableCell514.StylePriority.UsePadding = False
        Me.XrTableCell514.Text = "od sat/min"
        Me.XrTableCell514.Weight = 0.35253982063386574R
        '
        'XrTableCell515
        '
        Me.XrTableCell515.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell515.Dpi = 254.0!
        Me.XrTableCell515.Name = "XrTableCell515"
        Me.XrTableCell515.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell515.StylePriority.UseBorders = False
        Me.XrTableCell515.StylePriority.UsePadding = False
        Me.XrTableCell515.Text = "do sat/min"
        Me.XrTableCell515.Weight = 0.3525398973204992R
        '
        'XrTableCell516
        '
        Me.XrTableCell516.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell516.Dpi = 254.0!
        Me.XrTableCell516.Name = "XrTableCell516"
        Me.XrTableCell516.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell516.StylePriority.UseBorders = False
        Me.XrTableCell516.StylePriority.UsePadding = False
        Me.XrTableCell516.Text = "(18-17) sat/min"
        Me.XrTableCell516.Weight = 0.35253977290788785R
        '
        'XrTable9
        '
        Me.XrTable9.Dpi = 254.0!
        Me.XrTable9.LocationFloat = New DevExpress.Utils.PointFloat(875.0004!, 0.0!)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow53, Me.XrTableRow54})
        Me.XrTable9.SizeF = New System.Drawing.SizeF(375.0!, 121.4712!)
        '
        'XrTableRow53
        '
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell509})
        Me.XrTableRow53.Dpi = 254.0!
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 0.5168710307731058R
        '
        'XrTableCell509
        '
        Me.XrTableCell509.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell509.Dpi = 254.0!
        Me.XrTableCell509.Name = "XrTableCell509"
        Me.XrTableCell509.StylePriority.UseBorders = False
        Me.XrTableCell509.Text = "Utovar i istovar"
        Me.XrTableCell509.Weight = 1.0576194908622527R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell510, Me.XrTableCell511, Me.XrTableCell512})
        Me.XrTableRow54.Dpi = 254.0!
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.Weight = 0.9662534671350621R
        '
        'XrTableCell510
        '
        Me.XrTableCell510.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell510.Dpi = 254.0!
        Me.XrTableCell510.Name = "XrTableCell510"
        Me.XrTableCell510.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell510.StylePriority.UseBorders = False
        Me.XrTableCell510.StylePriority.UsePadding = False
        Me.XrTableCell510.Text = "od sat/min"
        Me.XrTableCell510.Weight = 0.35253982063386574R
        '
        'XrTableCell511
        '
        Me.XrTableCell511.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell511.Dpi = 254.0!
        Me.XrTableCell511.Name = "XrTableCell511"
        Me.XrTableCell511.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell511.StylePriority.UseBorders = False
        Me.XrTableCell511.StylePriority.UsePadding = False
        Me.XrTableCell511.Text = "do sat/min"
        Me.XrTableCell511.Weight = 0.3525398973204992R
        '
        'XrTableCell512
        '
        Me.XrTableCell512.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell512.Dpi = 254.0!
        Me.XrTableCell512.Name = "XrTableCell512"
        Me.XrTableCell512.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell512.StylePriority.UseBorders = False
        Me.XrTableCell512.StylePriority.UsePadding = False
        Me.XrTableCell512.Text = "(15-14) sat/min"
        Me.XrTableCell512.Weight = 0.35253977290788785R
        '
        'XrTable8
        '
        Me.XrTable8.Dpi = 254.0!
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(500.0004!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow51, Me.XrTableRow52})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(375.0!, 121.4712!)
        '
        'XrTableRow51
        '
        Me.XrTableRow51.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell133})
        Me.XrTableRow51.Dpi = 254.0!
        Me.XrTableRow51.Name = "XrTableRow51"
        Me.XrTableRow51.Weight = 0.5168710307731058R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.StylePriority.UseBorders = False
        Me.XrTableCell133.Text = "Čekanje na utovar i istovar"
        Me.XrTableCell133.Weight = 1.0576194908622527R
        '
        'XrTableRow52
        '
        Me.XrTableRow52.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell136, Me.XrTableCell507, Me.XrTableCell508})
        Me.XrTableRow52.Dpi = 254.0!
        Me.XrTableRow52.Name = "XrTableRow52"
        Me.XrTableRow52.Weight = 0.9662534671350621R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell136.Dpi = 254.0!
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell136.StylePriority.UseBorders = False
        Me.XrTableCell136.StylePriority.UsePadding = False
        Me.XrTableCell136.Text = "od sat/min"
        Me.XrTableCell136.Weight = 0.35253982063386574R
        '
        'XrTableCell507
        '
        Me.XrTableCell507.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell507.Dpi = 254.0!
        Me.XrTableCell507.Name = "XrTableCell507"
        Me.XrTableCell507.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell507.StylePriority.UseBorders = False
        Me.XrTableCell507.StylePriority.UsePadding = False
        Me.XrTableCell507.Text = "do sat/min"
        Me.XrTableCell507.Weight = 0.3525398973204992R
        '
        'XrTableCell508
        '
        Me.XrTableCell508.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell508.Dpi = 254.0!
        Me.XrTableCell508.Name = "XrTableCell508"
        Me.XrTableCell508.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell508.StylePriority.UseBorders = False
        Me.XrTableCell508.StylePriority.UsePadding = False
        Me.XrTableCell508.Text = "(12-11) sat/min"
        Me.XrTableCell508.Weight = 0.35253977290788785R
        '
        'XrTable7
        '
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(375.0003!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow49, Me.XrTableRow50})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(125.0!, 121.4712!)
        '
        'XrTableRow49
        '
        Me.XrTableRow49.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell125})
        Me.XrTableRow49.Dpi = 254.0!
        Me.XrTableRow49.Name = "XrTableRow49"
        Me.XrTableRow49.Weight = 0.5168710307731058R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.Text = "Vožnje"
        Me.XrTableCell125.Weight = 0.35253983028741764R
        '
        'XrTableRow50
        '
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell128})
        Me.XrTableRow50.Dpi = 254.0!
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Weight = 0.9662534671350621R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell128.Dpi = 254.0!
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell128.StylePriority.UseBorders = False
        Me.XrTableCell128.StylePriority.UsePadding = False
        Me.XrTableCell128.Text = "(6-5-9) sat/min"
        Me.XrTableCell128.Weight = 0.35253983028741764R
        '
        'XrTable6
        '
        Me.XrTable6.Dpi = 254.0!
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0001411438!, 0.0002441406!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow18})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(375.0!, 121.4712!)
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell137})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 0.5168710307731058R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseBorders = False
        Me.XrTableCell137.Text = "Odmora dužih od 30 min"
        Me.XrTableCell137.Weight = 1.0576194908622527R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell139, Me.XrTableCell140, Me.XrTableCell141})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 0.9662534671350621R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell139.Dpi = 254.0!
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell139.StylePriority.UseBorders = False
        Me.XrTableCell139.StylePriority.UsePadding = False
        Me.XrTableCell139.Text = "od sat/min"
        Me.XrTableCell139.Weight = 0.35253982063386574R
        '
        'XrTableCell140
        '
        Me.XrTableCell140.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell140.Dpi = 254.0!
        Me.XrTableCell140.Name = "XrTableCell140"
        Me.XrTableCell140.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell140.StylePriority.UseBorders = False
        Me.XrTableCell140.StylePriority.UsePadding = False
        Me.XrTableCell140.Text = "do sat/min"
        Me.XrTableCell140.Weight = 0.3525398973204992R
        '
        'XrTableCell141
        '
        Me.XrTableCell141.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell141.Dpi = 254.0!
        Me.XrTableCell141.Name = "XrTableCell141"
        Me.XrTableCell141.Padding = New DevExpress.XtraPrinting.PaddingInfo(11, 10, 0, 0, 254.0!)
        Me.XrTableCell141.StylePriority.UseBorders = False
        Me.XrTableCell141.StylePriority.UsePadding = False
        Me.XrTableCell141.Text = "(8-7) sat/min"
        Me.XrTableCell141.Weight = 0.35253977290788785R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell127, Me.XrTableCell147, Me.XrTableCell138, Me.XrTableCell521, Me.XrTableCell522, Me.XrTableCell142, Me.XrTableCell520, Me.XrTableCell148, Me.XrTableCell149, Me.XrTableCell519, Me.XrTableCell151, Me.XrTableCell154, Me.XrTableCell155, Me.XrTableCell518, Me.XrTableCell143, Me.XrTableCell144, Me.XrTableCell517, Me.XrTableCell145, Me.XrTableCell146})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 0.09488523621314648R
        '
        'XrTableCell127
        '
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.Text = "1"
        Me.XrTableCell127.Weight = 0.11160029572092103R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.Text = "2"
        Me.XrTableCell147.Weight = 0.2298963811199527R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Text = "3"
        Me.XrTableCell138.Weight = 0.22989633003343213R
        '
        'XrTableCell521
        '
        Me.XrTableCell521.Dpi = 254.0!
        Me.XrTableCell521.Name = "XrTableCell521"
        Me.XrTableCell521.Text = "4."
        Me.XrTableCell521.Weight = 0.5022010657039164R
        '
        'XrTableCell522
        '
        Me.XrTableCell522.Dpi = 254.0!
        Me.XrTableCell522.Name = "XrTableCell522"
        Me.XrTableCell522.Text = "5."
        Me.XrTableCell522.Weight = 0.07364435136428193R
        '
        'XrTableCell142
        '
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Text = "6."
        Me.XrTableCell142.Weight = 0.07364455571036439R
        '
        'XrTableCell520
        '
        Me.XrTableCell520.Dpi = 254.0!
        Me.XrTableCell520.Name = "XrTableCell520"
        Me.XrTableCell520.Text = "7."
        Me.XrTableCell520.Weight = 0.13950025760572396R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.Text = "8."
        Me.XrTableCell148.Weight = 0.13950025760572396R
        '
        'XrTableCell149
        '
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Text = "9."
        Me.XrTableCell149.Weight = 0.1395005385815874R
        '
        'XrTableCell519
        '
        Me.XrTableCell519.Dpi = 254.0!
        Me.XrTableCell519.Name = "XrTableCell519"
        Me.XrTableCell519.Text = "10."
        Me.XrTableCell519.Weight = 0.13950012452979335R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Text = "11."
        Me.XrTableCell151.Weight = 0.13950009047211293R
        '
        'XrTableCell154
        '
        Me.XrTableCell154.Dpi = 254.0!
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.Text = "12."
        Me.XrTableCell154.Weight = 0.13950066945267994R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Text = "13."
        Me.XrTableCell155.Weight = 0.13950012363652184R
        '
        'XrTableCell518
        '
        Me.XrTableCell518.Dpi = 254.0!
        Me.XrTableCell518.Name = "XrTableCell518"
        Me.XrTableCell518.Text = "14"
        Me.XrTableCell518.Weight = 0.13950053188205105R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.Text = "15."
        Me.XrTableCell143.Weight = 0.1394997144977211R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.Text = "16."
        Me.XrTableCell144.Weight = 0.13950053600679657R
        '
        'XrTableCell517
        '
        Me.XrTableCell517.Dpi = 254.0!
        Me.XrTableCell517.Name = "XrTableCell517"
        Me.XrTableCell517.Text = "17."
        Me.XrTableCell517.Weight = 0.13801997740897637R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.Text = "18."
        Me.XrTableCell145.Weight = 0.13801997740897637R
        '
        'XrTableCell146
        '
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.Text = "19."
        Me.XrTableCell146.Weight = 0.140073388071354R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell156, Me.XrTableCell157, Me.XrTableCell158, Me.XrTableCell159, Me.XrTableCell160, Me.XrTableCell161, Me.XrTableCell162, Me.XrTableCell163, Me.XrTableCell164, Me.XrTableCell165, Me.XrTableCell166, Me.XrTableCell167, Me.XrTableCell168, Me.XrTableCell169, Me.XrTableCell170, Me.XrTableCell171, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell174})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 0.2609341944991562R
        '
        'XrTableCell156
        '
        Me.XrTableCell156.Dpi = 254.0!
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.Text = " "
        Me.XrTableCell156.Weight = 0.11160029572092103R
        '
        'XrTableCell157
        '
        Me.XrTableCell157.Dpi = 254.0!
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.Text = " "
        Me.XrTableCell157.Weight = 0.2298963811199527R
        '
        'XrTableCell158
        '
        Me.XrTableCell158.Dpi = 254.0!
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.Text = " "
        Me.XrTableCell158.Weight = 0.22989633003343213R
        '
        'XrTableCell159
        '
        Me.XrTableCell159.Dpi = 254.0!
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.Text = " "
        Me.XrTableCell159.Weight = 0.5022010657039164R
        '
        'XrTableCell160
        '
        Me.XrTableCell160.Dpi = 254.0!
        Me.XrTableCell160.Name = "XrTableCell160"
        Me.XrTableCell160.Text = " "
        Me.XrTableCell160.Weight = 0.07364435136428193R
        '
        'XrTableCell161
        '
        Me.XrTableCell161.Dpi = 254.0!
        Me.XrTableCell161.Name = "XrTableCell161"
        Me.XrTableCell161.Text = " "
        Me.XrTableCell161.Weight = 0.07364455571036439R
        '
        'XrTableCell162
        '
        Me.XrTableCell162.Dpi = 254.0!
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.Text = " "
        Me.XrTableCell162.Weight = 0.13950025760572396R
        '
        'XrTableCell163
        '
        Me.XrTableCell163.Dpi = 254.0!
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.Text = " "
        Me.XrTableCell163.Weight = 0.13950025760572396R
        '
        'XrTableCell164
        '
        Me.XrTableCell164.Dpi = 254.0!
        Me.XrTableCell164.Name = "XrTableCell164"
        Me.XrTableCell164.Text = " "
        Me.XrTableCell164.Weight = 0.1395005385815874R
        '
        'XrTableCell165
        '
        Me.XrTableCell165.Dpi = 254.0!
        Me.XrTableCell165.Name = "XrTableCell165"
        Me.XrTableCell165.Text = " "
        Me.XrTableCell165.Weight = 0.13950012452979335R
        '
        'XrTableCell166
        '
        Me.XrTableCell166.Dpi = 254.0!
        Me.XrTableCell166.Name = "XrTableCell166"
        Me.XrTableCell166.Text = " "
        Me.XrTableCell166.Weight = 0.13950009047211293R
        '
        'XrTableCell167
        '
        Me.XrTableCell167.Dpi = 254.0!
        Me.XrTableCell167.Name = "XrTableCell167"
        Me.XrTableCell167.Text = " "
        Me.XrTableCell167.Weight = 0.13950066945267994R
        '
        'XrTableCell168
        '
        Me.XrTableCell168.Dpi = 254.0!
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.Text = " "
        Me.XrTableCell168.Weight = 0.13950012363652184R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Text = " "
        Me.XrTableCell169.Weight = 0.13950053188205105R
        '
        'XrTableCell170
        '
        Me.XrTableCell170.Dpi = 254.0!
        Me.XrTableCell170.Name = "XrTableCell170"
        Me.XrTableCell170.Text = " "
        Me.XrTableCell170.Weight = 0.1394997144977211R
        '
        'XrTableCell171
        '
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Text = " "
        Me.XrTableCell171.Weight = 0.13950053600679657R
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Dpi = 254.0!
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.Text = " "
        Me.XrTableCell172.Weight = 0.13801997740897637R
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Dpi = 254.0!
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.Text = " "
        Me.XrTableCell173.Weight = 0.13801997740897637R
        '
        'XrTableCell174
        '
        Me.XrTableCell174.Dpi = 254.0!
        Me.XrTableCell174.Name = "XrTableCell174"
        Me.XrTableCell174.Text = " "
        Me.XrTableCell174.Weight = 0.140073388071354R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell175, Me.XrTableCell176, Me.XrTableCell177, Me.XrTableCell178, Me.XrTableCell179, Me.XrTableCell180, Me.XrTableCell181, Me.XrTableCell182, Me.XrTableCell183, Me.XrTableCell184, Me.XrTableCell185, Me.XrTableCell186, Me.XrTableCell187, Me.XrTableCell188, Me.XrTableCell189, Me.XrTableCell190, Me.XrTableCell191, Me.XrTableCell192, Me.XrTableCell193})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 0.2609341944991562R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.Text = " "
        Me.XrTableCell175.Weight = 0.11160029572092103R
        '
        'XrTableCell176
        '
        Me.XrTableCell176.Dpi = 254.0!
        Me.XrTableCell176.Name = "XrTableCell176"
        Me.XrTableCell176.Text = " "
        Me.XrTableCell176.Weight = 0.2298963811199527R
        '
        'XrTableCell177
        '
        Me.XrTableCell177.Dpi = 254.0!
        Me.XrTableCell177.Name = "XrTableCell177"
        Me.XrTableCell177.Text = " "
        Me.XrTableCell177.Weight = 0.22989633003343213R
        '
        'XrTableCell178
        '
        Me.XrTableCell178.Dpi = 254.0!
        Me.XrTableCell178.Name = "XrTableCell178"
        Me.XrTableCell178.Text = " "
        Me.XrTableCell178.Weight = 0.5022010657039164R
        '
        'XrTableCell179
        '
        Me.XrTableCell179.Dpi = 254.0!
        Me.XrTableCell179.Name = "XrTableCell179"
        Me.XrTableCell179.Text = " "
        Me.XrTableCell179.Weight = 0.07364435136428193R
        '
        'XrTableCell180
        '
        Me.XrTableCell180.Dpi = 254.0!
        Me.XrTableCell180.Name = "XrTableCell180"
        Me.XrTableCell180.Text = " "
        Me.XrTableCell180.Weight = 0.07364455571036439R
        '
        'XrTableCell181
        '
        Me.XrTableCell181.Dpi = 254.0!
        Me.XrTableCell181.Name = "XrTableCell181"
        Me.XrTableCell181.Text = " "
        Me.XrTableCell181.Weight = 0.13950025760572396R
        '
        'XrTableCell182
        '
        Me.XrTableCell182.Dpi = 254.0!
        Me.XrTableCell182.Name = "XrTableCell182"
        Me.XrTableCell182.Text = " "
        Me.XrTableCell182.Weight = 0.13950025760572396R
        '
        'XrTableCell183
        '
        Me.XrTableCell183.Dpi = 254.0!
        Me.XrTableCell183.Name = "XrTableCell183"
        Me.XrTableCell183.Text = " "
        Me.XrTableCell183.Weight = 0.1395005385815874R
        '
        'XrTableCell184
        '
        Me.XrTableCell184.Dpi = 254.0!
        Me.XrTableCell184.Name = "XrTableCell184"
        Me.XrTableCell184.Text = " "
        Me.XrTableCell184.Weight = 0.13950012452979335R
        '
        'XrTableCell185
        '
        Me.XrTableCell185.Dpi = 254.0!
        Me.XrTableCell185.Name = "XrTableCell185"
        Me.XrTableCell185.Text = " "
        Me.XrTableCell185.Weight = 0.13950009047211293R
        '
        'XrTableCell186
        '
        Me.XrTableCell186.Dpi = 254.0!
        Me.XrTableCell186.Name = "XrTableCell186"
        Me.XrTableCell186.Text = " "
        Me.XrTableCell186.Weight = 0.13950066945267994R
        '
        'XrTableCell187
        '
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Text = " "
        Me.XrTableCell187.Weight = 0.13950012363652184R
        '
        'XrTableCell188
        '
        Me.XrTableCell188.Dpi = 254.0!
        Me.XrTableCell188.Name = "XrTableCell188"
        Me.XrTableCell188.Text = " "
        Me.XrTableCell188.Weight = 0.13950053188205105R
        '
        'XrTableCell189
        '
        Me.XrTableCell189.Dpi = 254.0!
        Me.XrTableCell189.Name = "XrTableCell189"
        Me.XrTableCell189.Text = " "
        Me.XrTableCell189.Weight = 0.1394997144977211R
        '
        'XrTableCell190
        '
        Me.XrTableCell190.Dpi = 254.0!
        Me.XrTableCell190.Name = "XrTableCell190"
        Me.XrTableCell190.Text = " "
        Me.XrTableCell190.Weight = 0.13950053600679657R
        '
        'XrTableCell191
        '
        Me.XrTableCell191.Dpi = 254.0!
        Me.XrTableCell191.Name = "XrTableCell191"
        Me.XrTableCell191.Text = " "
        Me.XrTableCell191.Weight = 0.13801997740897637R
        '
        'XrTableCell192
        '
        Me.XrTableCell192.Dpi = 254.0!
        Me.XrTableCell192.Name = "XrTableCell192"
        Me.XrTableCell192.Text = " "
        Me.XrTableCell192.Weight = 0.13801997740897637R
        '
        'XrTableCell193
        '
        Me.XrTableCell193.Dpi = 254.0!
        Me.XrTableCell193.Name = "XrTableCell193"
        Me.XrTableCell193.Text = " "
        Me.XrTableCell193.Weight = 0.140073388071354R
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell352, Me.XrTableCell353, Me.XrTableCell354, Me.XrTableCell355, Me.XrTableCell356, Me.XrTableCell357, Me.XrTableCell358, Me.XrTableCell359, Me.XrTableCell360, Me.XrTableCell361, Me.XrTableCell362, Me.XrTableCell363, Me.XrTableCell364, Me.XrTableCell365, Me.XrTableCell366, Me.XrTableCell367, Me.XrTableCell368, Me.XrTableCell369, Me.XrTableCell370})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Weight = 0.2609341944991562R
        '
        'XrTableCell352
        '
        Me.XrTableCell352.Dpi = 254.0!
        Me.XrTableCell352.Name = "XrTableCell352"
        Me.XrTableCell352.Text = " "
        Me.XrTableCell352.Weight = 0.11160029572092103R
        '
        'XrTableCell353
        '
        Me.XrTableCell353.Dpi = 254.0!
        Me.XrTableCell353.Name = "XrTableCell353"
        Me.XrTableCell353.Text = " "
        Me.XrTableCell353.Weight = 0.2298963811199527R
        '
        'XrTableCell354
        '
        Me.XrTableCell354.Dpi = 254.0!
        Me.XrTableCell354.Name = "XrTableCell354"
        Me.XrTableCell354.Text = " "
        Me.XrTableCell354.Weight = 0.22989633003343213R
        '
        'XrTableCell355
        '
        Me.XrTableCell355.Dpi = 254.0!
        Me.XrTableCell355.Name = "XrTableCell355"
        Me.XrTableCell355.Text = " "
        Me.XrTableCell355.Weight = 0.5022010657039164R
        '
        'XrTableCell356
        '
        Me.XrTableCell356.Dpi = 254.0!
        Me.XrTableCell356.Name = "XrTableCell356"
        Me.XrTableCell356.Text = " "
        Me.XrTableCell356.Weight = 0.07364435136428193R
        '
        'XrTableCell357
        '
        Me.XrTableCell357.Dpi = 254.0!
        Me.XrTableCell357.Name = "XrTableCell357"
        Me.XrTableCell357.Text = " "
        Me.XrTableCell357.Weight = 0.07364455571036439R
        '
        'XrTableCell358
        '
        Me.XrTableCell358.Dpi = 254.0!
        Me.XrTableCell358.Name = "XrTableCell358"
        Me.XrTableCell358.Text = " "
        Me.XrTableCell358.Weight = 0.13950025760572396R
        '
        'XrTableCell359
        '
        Me.XrTableCell359.Dpi = 254.0!
        Me.XrTableCell359.Name = "XrTableCell359"
        Me.XrTableCell359.Text = " "
        Me.XrTableCell359.Weight = 0.13950025760572396R
        '
        'XrTableCell360
        '
        Me.XrTableCell360.Dpi = 254.0!
        Me.XrTableCell360.Name = "XrTableCell360"
        Me.XrTableCell360.Text = " "
        Me.XrTableCell360.Weight = 0.1395005385815874R
        '
        'XrTableCell361
        '
        Me.XrTableCell361.Dpi = 254.0!
        Me.XrTableCell361.Name = "XrTableCell361"
        Me.XrTableCell361.Text = " "
        Me.XrTableCell361.Weight = 0.13950012452979335R
        '
        'XrTableCell362
        '
        Me.XrTableCell362.Dpi = 254.0!
        Me.XrTableCell362.Name = "XrTableCell362"
        Me.XrTableCell362.Text = " "
        Me.XrTableCell362.Weight = 0.13950009047211293R
        '
        'XrTableCell363
        '
        Me.XrTableCell363.Dpi = 254.0!
        Me.XrTableCell363.Name = "XrTableCell363"
        Me.XrTableCell363.Text = " "
        Me.XrTableCell363.Weight = 0.13950066945267994R
        '
        'XrTableCell364
        '
        Me.XrTableCell364.Dpi = 254.0!
        Me.XrTableCell364.Name = "XrTableCell364"
        Me.XrTableCell364.Text = " "
        Me.XrTableCell364.Weight = 0.13950012363652184R
        '
    End Sub

End Class
