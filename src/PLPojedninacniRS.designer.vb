Partial Public Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.XrLabel201.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel201.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 889.5834!)
        Me.XrLabel201.Multiline = True
        Me.XrLabel201.Name = "XrLabel201"
        Me.XrLabel201.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel201.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel201.StylePriority.UseBorders = False
        Me.XrLabel201.StylePriority.UseFont = False
        Me.XrLabel201.StylePriority.UseTextAlignment = False
        Me.XrLabel201.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel201.TextFormatString = "{0:N2}"
        '
        'XrLabel202
        '
        Me.XrLabel202.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel202.CanGrow = False
        Me.XrLabel202.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel202.LocationFloat = New DevExpress.Utils.PointFloat(584.4173!, 889.5834!)
        Me.XrLabel202.Multiline = True
        Me.XrLabel202.Name = "XrLabel202"
        Me.XrLabel202.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel202.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel202.StylePriority.UseBorders = False
        Me.XrLabel202.StylePriority.UseFont = False
        Me.XrLabel202.StylePriority.UseTextAlignment = False
        Me.XrLabel202.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel202.TextFormatString = "{0:N2}"
        '
        'XrLabel203
        '
        Me.XrLabel203.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel203.CanGrow = False
        Me.XrLabel203.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel203.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 889.5834!)
        Me.XrLabel203.Multiline = True
        Me.XrLabel203.Name = "XrLabel203"
        Me.XrLabel203.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel203.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel203.StylePriority.UseBorders = False
        Me.XrLabel203.StylePriority.UseFont = False
        Me.XrLabel203.StylePriority.UseTextAlignment = False
        Me.XrLabel203.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel203.TextFormatString = "{0:N2}"
        '
        'XrLabel204
        '
        Me.XrLabel204.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel204.CanGrow = False
        Me.XrLabel204.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel204.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 889.5834!)
        Me.XrLabel204.Multiline = True
        Me.XrLabel204.Name = "XrLabel204"
        Me.XrLabel204.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel204.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel204.StylePriority.UseBorders = False
        Me.XrLabel204.StylePriority.UseFont = False
        Me.XrLabel204.StylePriority.UseTextAlignment = False
        Me.XrLabel204.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel204.TextFormatString = "{0:N2}"
        '
        'XrLabel205
        '
        Me.XrLabel205.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel205.CanGrow = False
        Me.XrLabel205.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel205.LocationFloat = New DevExpress.Utils.PointFloat(3.40598E-05!, 889.5834!)
        Me.XrLabel205.Name = "XrLabel205"
        Me.XrLabel205.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel205.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel205.StylePriority.UseBorders = False
        Me.XrLabel205.StylePriority.UseFont = False
        Me.XrLabel205.Text = "8. Uplata u dobrovoljni penzijski fond"
        '
        'XrLabel196
        '
        Me.XrLabel196.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel196.CanGrow = False
        Me.XrLabel196.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel196.LocationFloat = New DevExpress.Utils.PointFloat(0!, 871.7918!)
        Me.XrLabel196.Name = "XrLabel196"
        Me.XrLabel196.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel196.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel196.StylePriority.UseBorders = False
        Me.XrLabel196.StylePriority.UseFont = False
        Me.XrLabel196.Text = "7. Porez na dohodak"
        '
        'XrLabel197
        '
        Me.XrLabel197.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel197.CanGrow = False
        Me.XrLabel197.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel197.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 871.7918!)
        Me.XrLabel197.Multiline = True
        Me.XrLabel197.Name = "XrLabel197"
        Me.XrLabel197.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel197.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel197.StylePriority.UseBorders = False
        Me.XrLabel197.StylePriority.UseFont = False
        Me.XrLabel197.StylePriority.UseTextAlignment = False
        Me.XrLabel197.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel197.TextFormatString = "{0:N2}"
        '
        'XrLabel198
        '
        Me.XrLabel198.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel198.CanGrow = False
        Me.XrLabel198.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel198.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 871.7918!)
        Me.XrLabel198.Multiline = True
        Me.XrLabel198.Name = "XrLabel198"
        Me.XrLabel198.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel198.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel198.StylePriority.UseBorders = False
        Me.XrLabel198.StylePriority.UseFont = False
        Me.XrLabel198.StylePriority.UseTextAlignment = False
        Me.XrLabel198.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel198.TextFormatString = "{0:N2}"
        '
        'XrLabel199
        '
        Me.XrLabel199.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel199.CanGrow = False
        Me.XrLabel199.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel199.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 871.7918!)
        Me.XrLabel199.Multiline = True
        Me.XrLabel199.Name = "XrLabel199"
        Me.XrLabel199.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel199.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel199.StylePriority.UseBorders = False
        Me.XrLabel199.StylePriority.UseFont = False
        Me.XrLabel199.StylePriority.UseTextAlignment = False
        Me.XrLabel199.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel199.TextFormatString = "{0:N2}"
        '
        'XrLabel200
        '
        Me.XrLabel200.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel200.CanGrow = False
        Me.XrLabel200.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[POREZ]")})
        Me.XrLabel200.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel200.LocationFloat = New DevExpress.Utils.PointFloat(664.7082!, 871.7918!)
        Me.XrLabel200.Multiline = True
        Me.XrLabel200.Name = "XrLabel200"
        Me.XrLabel200.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel200.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel200.StylePriority.UseBorders = False
        Me.XrLabel200.StylePriority.UseFont = False
        Me.XrLabel200.StylePriority.UseTextAlignment = False
        Me.XrLabel200.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel200.TextFormatString = "{0:N2}"
        '
        'XrLabel176
        '
        Me.XrLabel176.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel176.CanGrow = False
        Me.XrLabel176.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel176.LocationFloat = New DevExpress.Utils.PointFloat(504.126!, 854.0001!)
        Me.XrLabel176.Multiline = True
        Me.XrLabel176.Name = "XrLabel176"
        Me.XrLabel176.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel176.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel176.StylePriority.UseBorders = False
        Me.XrLabel176.StylePriority.UseFont = False
        Me.XrLabel176.StylePriority.UseTextAlignment = False
        Me.XrLabel176.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel176.TextFormatString = "{0:N2}"
        '
        'XrLabel177
        '
        Me.XrLabel177.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel177.CanGrow = False
        Me.XrLabel177.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel177.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 854.0001!)
        Me.XrLabel177.Multiline = True
        Me.XrLabel177.Name = "XrLabel177"
        Me.XrLabel177.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel177.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel177.StylePriority.UseBorders = False
        Me.XrLabel177.StylePriority.UseFont = False
        Me.XrLabel177.StylePriority.UseTextAlignment = False
        Me.XrLabel177.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel177.TextFormatString = "{0:N2}"
        '
        'XrLabel178
        '
        Me.XrLabel178.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel178.CanGrow = False
        Me.XrLabel178.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DJER]")})
        Me.XrLabel178.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel178.LocationFloat = New DevExpress.Utils.PointFloat(664.7084!, 854.0001!)
        Me.XrLabel178.Multiline = True
        Me.XrLabel178.Name = "XrLabel178"
        Me.XrLabel178.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel178.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel178.StylePriority.UseBorders = False
        Me.XrLabel178.StylePriority.UseFont = False
        Me.XrLabel178.StylePriority.UseTextAlignment = False
        Me.XrLabel178.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel178.TextFormatString = "{0:N2}"
        '
        'XrLabel179
        '
        Me.XrLabel179.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel179.CanGrow = False
        Me.XrLabel179.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel179.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 854.0001!)
        Me.XrLabel179.Multiline = True
        Me.XrLabel179.Name = "XrLabel179"
        Me.XrLabel179.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel179.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel179.StylePriority.UseBorders = False
        Me.XrLabel179.StylePriority.UseFont = False
        Me.XrLabel179.StylePriority.UseTextAlignment = False
        Me.XrLabel179.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel179.TextFormatString = "{0:N2}"
        '
        'XrLabel180
        '
        Me.XrLabel180.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel180.CanGrow = False
        Me.XrLabel180.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel180.LocationFloat = New DevExpress.Utils.PointFloat(0!, 854.0001!)
        Me.XrLabel180.Name = "XrLabel180"
        Me.XrLabel180.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel180.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel180.StylePriority.UseBorders = False
        Me.XrLabel180.StylePriority.UseFont = False
        Me.XrLabel180.Text = "6.4 doprinos za osiguranje za dječiju zaštitu"
        '
        'XrLabel181
        '
        Me.XrLabel181.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel181.CanGrow = False
        Me.XrLabel181.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NEZR]")})
        Me.XrLabel181.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel181.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 836.2085!)
        Me.XrLabel181.Multiline = True
        Me.XrLabel181.Name = "XrLabel181"
        Me.XrLabel181.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel181.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel181.StylePriority.UseBorders = False
        Me.XrLabel181.StylePriority.UseFont = False
        Me.XrLabel181.StylePriority.UseTextAlignment = False
        Me.XrLabel181.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel181.TextFormatString = "{0:N2}"
        '
        'XrLabel182
        '
        Me.XrLabel182.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel182.CanGrow = False
        Me.XrLabel182.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel182.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 836.2085!)
        Me.XrLabel182.Multiline = True
        Me.XrLabel182.Name = "XrLabel182"
        Me.XrLabel182.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel182.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel182.StylePriority.UseBorders = False
        Me.XrLabel182.StylePriority.UseFont = False
        Me.XrLabel182.StylePriority.UseTextAlignment = False
        Me.XrLabel182.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel182.TextFormatString = "{0:N2}"
        '
        'XrLabel183
        '
        Me.XrLabel183.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel183.CanGrow = False
        Me.XrLabel183.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel183.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 836.2085!)
        Me.XrLabel183.Multiline = True
        Me.XrLabel183.Name = "XrLabel183"
        Me.XrLabel183.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel183.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel183.StylePriority.UseBorders = False
        Me.XrLabel183.StylePriority.UseFont = False
        Me.XrLabel183.StylePriority.UseTextAlignment = False
        Me.XrLabel183.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel183.TextFormatString = "{0:N2}"
        '
        'XrLabel184
        '
        Me.XrLabel184.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel184.CanGrow = False
        Me.XrLabel184.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel184.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 836.2085!)
        Me.XrLabel184.Multiline = True
        Me.XrLabel184.Name = "XrLabel184"
        Me.XrLabel184.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel184.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel184.StylePriority.UseBorders = False
        Me.XrLabel184.StylePriority.UseFont = False
        Me.XrLabel184.StylePriority.UseTextAlignment = False
        Me.XrLabel184.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel184.TextFormatString = "{0:N2}"
        '
        'XrLabel185
        '
        Me.XrLabel185.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel185.CanGrow = False
        Me.XrLabel185.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel185.LocationFloat = New DevExpress.Utils.PointFloat(0!, 836.2085!)
        Me.XrLabel185.Name = "XrLabel185"
        Me.XrLabel185.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel185.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel185.StylePriority.UseBorders = False
        Me.XrLabel185.StylePriority.UseFont = False
        Me.XrLabel185.Text = "6.3 doprinos za osiguranje od nezaposlenosti"
        '
        'XrLabel186
        '
        Me.XrLabel186.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel186.CanGrow = False
        Me.XrLabel186.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel186.LocationFloat = New DevExpress.Utils.PointFloat(0!, 818.4167!)
        Me.XrLabel186.Name = "XrLabel186"
        Me.XrLabel186.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel186.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel186.StylePriority.UseBorders = False
        Me.XrLabel186.StylePriority.UseFont = False
        Me.XrLabel186.Text = "6.2 doprinos za zdravstveno osiguranje"
        '
        'XrLabel187
        '
        Me.XrLabel187.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel187.CanGrow = False
        Me.XrLabel187.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel187.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 818.4167!)
        Me.XrLabel187.Multiline = True
        Me.XrLabel187.Name = "XrLabel187"
        Me.XrLabel187.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel187.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel187.StylePriority.UseBorders = False
        Me.XrLabel187.StylePriority.UseFont = False
        Me.XrLabel187.StylePriority.UseTextAlignment = False
        Me.XrLabel187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel187.TextFormatString = "{0:N2}"
        '
        'XrLabel188
        '
        Me.XrLabel188.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel188.CanGrow = False
        Me.XrLabel188.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel188.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 818.4167!)
        Me.XrLabel188.Multiline = True
        Me.XrLabel188.Name = "XrLabel188"
        Me.XrLabel188.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel188.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel188.StylePriority.UseBorders = False
        Me.XrLabel188.StylePriority.UseFont = False
        Me.XrLabel188.StylePriority.UseTextAlignment = False
        Me.XrLabel188.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel188.TextFormatString = "{0:N2}"
        '
        'XrLabel189
        '
        Me.XrLabel189.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel189.CanGrow = False
        Me.XrLabel189.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel189.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 818.4167!)
        Me.XrLabel189.Multiline = True
        Me.XrLabel189.Name = "XrLabel189"
        Me.XrLabel189.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel189.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel189.StylePriority.UseBorders = False
        Me.XrLabel189.StylePriority.UseFont = False
        Me.XrLabel189.StylePriority.UseTextAlignment = False
        Me.XrLabel189.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel189.TextFormatString = "{0:N2}"
        '
        'XrLabel190
        '
        Me.XrLabel190.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel190.CanGrow = False
        Me.XrLabel190.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZDRR]")})
        Me.XrLabel190.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel190.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 818.4167!)
        Me.XrLabel190.Multiline = True
        Me.XrLabel190.Name = "XrLabel190"
        Me.XrLabel190.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel190.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel190.StylePriority.UseBorders = False
        Me.XrLabel190.StylePriority.UseFont = False
        Me.XrLabel190.StylePriority.UseTextAlignment = False
        Me.XrLabel190.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel190.TextFormatString = "{0:N2}"
        '
        'XrLabel191
        '
        Me.XrLabel191.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel191.CanGrow = False
        Me.XrLabel191.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PIOR]")})
        Me.XrLabel191.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel191.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 800.625!)
        Me.XrLabel191.Multiline = True
        Me.XrLabel191.Name = "XrLabel191"
        Me.XrLabel191.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel191.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel191.StylePriority.UseBorders = False
        Me.XrLabel191.StylePriority.UseFont = False
        Me.XrLabel191.StylePriority.UseTextAlignment = False
        Me.XrLabel191.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel191.TextFormatString = "{0:N2}"
        '
        'XrLabel192
        '
        Me.XrLabel192.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel192.CanGrow = False
        Me.XrLabel192.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel192.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 800.625!)
        Me.XrLabel192.Multiline = True
        Me.XrLabel192.Name = "XrLabel192"
        Me.XrLabel192.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel192.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel192.StylePriority.UseBorders = False
        Me.XrLabel192.StylePriority.UseFont = False
        Me.XrLabel192.StylePriority.UseTextAlignment = False
        Me.XrLabel192.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel192.TextFormatString = "{0:N2}"
        '
        'XrLabel193
        '
        Me.XrLabel193.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel193.CanGrow = False
        Me.XrLabel193.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel193.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 800.625!)
        Me.XrLabel193.Multiline = True
        Me.XrLabel193.Name = "XrLabel193"
        Me.XrLabel193.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel193.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel193.StylePriority.UseBorders = False
        Me.XrLabel193.StylePriority.UseFont = False
        Me.XrLabel193.StylePriority.UseTextAlignment = False
        Me.XrLabel193.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel193.TextFormatString = "{0:N2}"
        '
        'XrLabel194
        '
        Me.XrLabel194.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel194.CanGrow = False
        Me.XrLabel194.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel194.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 800.625!)
        Me.XrLabel194.Multiline = True
        Me.XrLabel194.Name = "XrLabel194"
        Me.XrLabel194.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel194.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel194.StylePriority.UseBorders = False
        Me.XrLabel194.StylePriority.UseFont = False
        Me.XrLabel194.StylePriority.UseTextAlignment = False
        Me.XrLabel194.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel194.TextFormatString = "{0:N2}"
        '
        'XrLabel195
        '
        Me.XrLabel195.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel195.CanGrow = False
        Me.XrLabel195.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel195.LocationFloat = New DevExpress.Utils.PointFloat(0!, 800.625!)
        Me.XrLabel195.Name = "XrLabel195"
        Me.XrLabel195.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel195.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel195.StylePriority.UseBorders = False
        Me.XrLabel195.StylePriority.UseFont = False
        Me.XrLabel195.Text = "6.1 doprinos za penzijsko i invalidsko osiguranje"
        '
        'XrLabel171
        '
        Me.XrLabel171.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel171.CanGrow = False
        Me.XrLabel171.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DOPRINOSIR]")})
        Me.XrLabel171.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel171.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 782.8333!)
        Me.XrLabel171.Multiline = True
        Me.XrLabel171.Name = "XrLabel171"
        Me.XrLabel171.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel171.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel171.StylePriority.UseBorders = False
        Me.XrLabel171.StylePriority.UseFont = False
        Me.XrLabel171.StylePriority.UseTextAlignment = False
        Me.XrLabel171.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel171.TextFormatString = "{0:N2}"
        '
        'XrLabel172
        '
        Me.XrLabel172.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel172.CanGrow = False
        Me.XrLabel172.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel172.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 782.8333!)
        Me.XrLabel172.Multiline = True
        Me.XrLabel172.Name = "XrLabel172"
        Me.XrLabel172.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel172.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel172.StylePriority.UseBorders = False
        Me.XrLabel172.StylePriority.UseFont = False
        Me.XrLabel172.StylePriority.UseTextAlignment = False
        Me.XrLabel172.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel172.TextFormatString = "{0:N2}"
        '
        'XrLabel173
        '
        Me.XrLabel173.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel173.CanGrow = False
        Me.XrLabel173.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel173.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 782.8333!)
        Me.XrLabel173.Multiline = True
        Me.XrLabel173.Name = "XrLabel173"
        Me.XrLabel173.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel173.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel173.StylePriority.UseBorders = False
        Me.XrLabel173.StylePriority.UseFont = False
        Me.XrLabel173.StylePriority.UseTextAlignment = False
        Me.XrLabel173.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel173.TextFormatString = "{0:N2}"
        '
        'XrLabel174
        '
        Me.XrLabel174.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel174.CanGrow = False
        Me.XrLabel174.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel174.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 782.8333!)
        Me.XrLabel174.Multiline = True
        Me.XrLabel174.Name = "XrLabel174"
        Me.XrLabel174.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel174.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel174.StylePriority.UseBorders = False
        Me.XrLabel174.StylePriority.UseFont = False
        Me.XrLabel174.StylePriority.UseTextAlignment = False
        Me.XrLabel174.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel174.TextFormatString = "{0:N2}"
        '
        'XrLabel175
        '
        Me.XrLabel175.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel175.CanGrow = False
        Me.XrLabel175.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel175.LocationFloat = New DevExpress.Utils.PointFloat(0!, 782.8333!)
        Me.XrLabel175.Name = "XrLabel175"
        Me.XrLabel175.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel175.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel175.StylePriority.UseBorders = False
        Me.XrLabel175.StylePriority.UseFont = False
        Me.XrLabel175.Text = "6. Doprinosi za obavezno osiguranje (ukupno)"
        '
        'XrLabel166
        '
        Me.XrLabel166.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel166.CanGrow = False
        Me.XrLabel166.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel166.LocationFloat = New DevExpress.Utils.PointFloat(0!, 765.0415!)
        Me.XrLabel166.Name = "XrLabel166"
        Me.XrLabel166.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel166.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel166.StylePriority.UseBorders = False
        Me.XrLabel166.StylePriority.UseFont = False
        Me.XrLabel166.Text = "5. Bruto plata i naknada plate"
        '
        'XrLabel167
        '
        Me.XrLabel167.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel167.CanGrow = False
        Me.XrLabel167.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[F5_C]")})
        Me.XrLabel167.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel167.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 765.0415!)
        Me.XrLabel167.Multiline = True
        Me.XrLabel167.Name = "XrLabel167"
        Me.XrLabel167.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel167.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel167.StylePriority.UseBorders = False
        Me.XrLabel167.StylePriority.UseFont = False
        Me.XrLabel167.StylePriority.UseTextAlignment = False
        Me.XrLabel167.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel167.TextFormatString = "{0:N2}"
        '
        'XrLabel168
        '
        Me.XrLabel168.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel168.CanGrow = False
        Me.XrLabel168.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel168.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 765.0415!)
        Me.XrLabel168.Multiline = True
        Me.XrLabel168.Name = "XrLabel168"
        Me.XrLabel168.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel168.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel168.StylePriority.UseBorders = False
        Me.XrLabel168.StylePriority.UseFont = False
        Me.XrLabel168.StylePriority.UseTextAlignment = False
        Me.XrLabel168.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel168.TextFormatString = "{0:N2}"
        '
        'XrLabel169
        '
        Me.XrLabel169.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel169.CanGrow = False
        Me.XrLabel169.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel169.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 765.0415!)
        Me.XrLabel169.Multiline = True
        Me.XrLabel169.Name = "XrLabel169"
        Me.XrLabel169.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel169.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel169.StylePriority.UseBorders = False
        Me.XrLabel169.StylePriority.UseFont = False
        Me.XrLabel169.StylePriority.UseTextAlignment = False
        Me.XrLabel169.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel169.TextFormatString = "{0:N2}"
        '
        'XrLabel170
        '
        Me.XrLabel170.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel170.CanGrow = False
        Me.XrLabel170.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[F5_I]")})
        Me.XrLabel170.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel170.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 765.0415!)
        Me.XrLabel170.Multiline = True
        Me.XrLabel170.Name = "XrLabel170"
        Me.XrLabel170.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel170.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel170.StylePriority.UseBorders = False
        Me.XrLabel170.StylePriority.UseFont = False
        Me.XrLabel170.StylePriority.UseTextAlignment = False
        Me.XrLabel170.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel170.TextFormatString = "{0:N2}"
        '
        'XrLabel146
        '
        Me.XrLabel146.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel146.CanGrow = False
        Me.XrLabel146.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[F444_O]")})
        Me.XrLabel146.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel146.LocationFloat = New DevExpress.Utils.PointFloat(504.1261!, 747.2496!)
        Me.XrLabel146.Multiline = True
        Me.XrLabel146.Name = "XrLabel146"
        Me.XrLabel146.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel146.SizeF = New System.Drawing.SizeF(80.2912!, 17.79187!)
        Me.XrLabel146.StylePriority.UseBorders = False
        Me.XrLabel146.StylePriority.UseFont = False
        Me.XrLabel146.StylePriority.UseTextAlignment = False
        Me.XrLabel146.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel146.TextFormatString = "{0:N2}"
        '
        'XrLabel147
        '
        Me.XrLabel147.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel147.CanGrow = False
        Me.XrLabel147.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[F444_S]")})
        Me.XrLabel147.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel147.LocationFloat = New DevExpress.Utils.PointFloat(584.4172!, 747.2496!)
        Me.XrLabel147.Multiline = True
        Me.XrLabel147.Name = "XrLabel147"
        Me.XrLabel147.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel147.SizeF = New System.Drawing.SizeF(80.29126!, 17.79187!)
        Me.XrLabel147.StylePriority.UseBorders = False
        Me.XrLabel147.StylePriority.UseFont = False
        Me.XrLabel147.StylePriority.UseTextAlignment = False
        Me.XrLabel147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel147.TextFormatString = "{0:N2}"
        '
        'XrLabel148
        '
        Me.XrLabel148.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel148.CanGrow = False
        Me.XrLabel148.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[F444_I]")})
        Me.XrLabel148.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel148.LocationFloat = New DevExpress.Utils.PointFloat(664.7089!, 747.2498!)
        Me.XrLabel148.Multiline = True
        Me.XrLabel148.Name = "XrLabel148"
        Me.XrLabel148.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel148.SizeF = New System.Drawing.SizeF(80.2912!, 17.79175!)
    End Sub

End Class
