Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'XrLabel224
        '
        Me.XrLabel224.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel224.StylePriority.UseBorders = False
        Me.XrLabel224.StylePriority.UseBorderWidth = False
        Me.XrLabel224.StylePriority.UseFont = False
        Me.XrLabel224.StylePriority.UseTextAlignment = False
        Me.XrLabel224.Text = vbCrLf
        Me.XrLabel224.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel223
        '
        Me.XrLabel223.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel223.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel223.CanGrow = False
        Me.XrLabel223.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel223.LocationFloat = New DevExpress.Utils.PointFloat(189.2911!, 858.0002!)
        Me.XrLabel223.Name = "XrLabel223"
        Me.XrLabel223.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel223.SizeF = New System.Drawing.SizeF(401.0618!, 16.0!)
        Me.XrLabel223.StylePriority.UseBackColor = False
        Me.XrLabel223.StylePriority.UseBorders = False
        Me.XrLabel223.StylePriority.UseFont = False
        Me.XrLabel223.StylePriority.UseTextAlignment = False
        Me.XrLabel223.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel216
        '
        Me.XrLabel216.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel216.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel216.CanGrow = False
        Me.XrLabel216.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel216.LocationFloat = New DevExpress.Utils.PointFloat(189.2912!, 842.0!)
        Me.XrLabel216.Name = "XrLabel216"
        Me.XrLabel216.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel216.SizeF = New System.Drawing.SizeF(401.0619!, 16.0!)
        Me.XrLabel216.StylePriority.UseBackColor = False
        Me.XrLabel216.StylePriority.UseBorders = False
        Me.XrLabel216.StylePriority.UseFont = False
        Me.XrLabel216.StylePriority.UseTextAlignment = False
        Me.XrLabel216.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel217
        '
        Me.XrLabel217.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel217.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel217.CanGrow = False
        Me.XrLabel217.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel217.LocationFloat = New DevExpress.Utils.PointFloat(596.5305!, 842.0!)
        Me.XrLabel217.Name = "XrLabel217"
        Me.XrLabel217.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel217.SizeF = New System.Drawing.SizeF(164.5831!, 16.0!)
        Me.XrLabel217.StylePriority.UseBackColor = False
        Me.XrLabel217.StylePriority.UseBorders = False
        Me.XrLabel217.StylePriority.UseFont = False
        Me.XrLabel217.StylePriority.UseTextAlignment = False
        Me.XrLabel217.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel218
        '
        Me.XrLabel218.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel218.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel218.CanGrow = False
        Me.XrLabel218.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel218.LocationFloat = New DevExpress.Utils.PointFloat(596.5305!, 858.0!)
        Me.XrLabel218.Name = "XrLabel218"
        Me.XrLabel218.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel218.SizeF = New System.Drawing.SizeF(164.5831!, 16.0!)
        Me.XrLabel218.StylePriority.UseBackColor = False
        Me.XrLabel218.StylePriority.UseBorders = False
        Me.XrLabel218.StylePriority.UseFont = False
        Me.XrLabel218.StylePriority.UseTextAlignment = False
        Me.XrLabel218.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel219
        '
        Me.XrLabel219.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel219.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel219.CanGrow = False
        Me.XrLabel219.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel219.LocationFloat = New DevExpress.Utils.PointFloat(596.5305!, 874.0001!)
        Me.XrLabel219.Name = "XrLabel219"
        Me.XrLabel219.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel219.SizeF = New System.Drawing.SizeF(164.5831!, 16.0!)
        Me.XrLabel219.StylePriority.UseBackColor = False
        Me.XrLabel219.StylePriority.UseBorders = False
        Me.XrLabel219.StylePriority.UseFont = False
        Me.XrLabel219.StylePriority.UseTextAlignment = False
        Me.XrLabel219.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel220
        '
        Me.XrLabel220.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel220.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel220.CanGrow = False
        Me.XrLabel220.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel220.LocationFloat = New DevExpress.Utils.PointFloat(596.5305!, 890.0001!)
        Me.XrLabel220.Name = "XrLabel220"
        Me.XrLabel220.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel220.SizeF = New System.Drawing.SizeF(164.5831!, 16.00006!)
        Me.XrLabel220.StylePriority.UseBackColor = False
        Me.XrLabel220.StylePriority.UseBorders = False
        Me.XrLabel220.StylePriority.UseFont = False
        Me.XrLabel220.StylePriority.UseTextAlignment = False
        Me.XrLabel220.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel221
        '
        Me.XrLabel221.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel221.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel221.CanGrow = False
        Me.XrLabel221.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel221.LocationFloat = New DevExpress.Utils.PointFloat(189.2912!, 874.0001!)
        Me.XrLabel221.Name = "XrLabel221"
        Me.XrLabel221.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel221.SizeF = New System.Drawing.SizeF(401.0619!, 16.0!)
        Me.XrLabel221.StylePriority.UseBackColor = False
        Me.XrLabel221.StylePriority.UseBorders = False
        Me.XrLabel221.StylePriority.UseFont = False
        Me.XrLabel221.StylePriority.UseTextAlignment = False
        Me.XrLabel221.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel222
        '
        Me.XrLabel222.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel222.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel222.CanGrow = False
        Me.XrLabel222.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel222.LocationFloat = New DevExpress.Utils.PointFloat(189.2912!, 890.0001!)
        Me.XrLabel222.Name = "XrLabel222"
        Me.XrLabel222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel222.SizeF = New System.Drawing.SizeF(401.0619!, 16.0!)
        Me.XrLabel222.StylePriority.UseBackColor = False
        Me.XrLabel222.StylePriority.UseBorders = False
        Me.XrLabel222.StylePriority.UseFont = False
        Me.XrLabel222.StylePriority.UseTextAlignment = False
        Me.XrLabel222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel215
        '
        Me.XrLabel215.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel215.BorderWidth = 1.0!
        Me.XrLabel215.CanGrow = False
        Me.XrLabel215.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel215.LocationFloat = New DevExpress.Utils.PointFloat(611.6449!, 826.0001!)
        Me.XrLabel215.Multiline = True
        Me.XrLabel215.Name = "XrLabel215"
        Me.XrLabel215.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel215.SizeF = New System.Drawing.SizeF(148.9478!, 16.0!)
        Me.XrLabel215.StylePriority.UseBorders = False
        Me.XrLabel215.StylePriority.UseBorderWidth = False
        Me.XrLabel215.StylePriority.UseFont = False
        Me.XrLabel215.StylePriority.UseTextAlignment = False
        Me.XrLabel215.Text = vbCrLf
        Me.XrLabel215.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel214
        '
        Me.XrLabel214.BackColor = System.Drawing.Color.Purple
        Me.XrLabel214.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel214.CanGrow = False
        Me.XrLabel214.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel214.ForeColor = System.Drawing.Color.White
        Me.XrLabel214.LocationFloat = New DevExpress.Utils.PointFloat(446.6448!, 826.0001!)
        Me.XrLabel214.Name = "XrLabel214"
        Me.XrLabel214.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel214.SizeF = New System.Drawing.SizeF(165.0001!, 16.0!)
        Me.XrLabel214.StylePriority.UseBackColor = False
        Me.XrLabel214.StylePriority.UseBorders = False
        Me.XrLabel214.StylePriority.UseFont = False
        Me.XrLabel214.StylePriority.UseForeColor = False
        Me.XrLabel214.StylePriority.UseTextAlignment = False
        Me.XrLabel214.Text = "Suglasnost stranke/naručitelja, dana:"
        Me.XrLabel214.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel213
        '
        Me.XrLabel213.BackColor = System.Drawing.Color.Purple
        Me.XrLabel213.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel213.CanGrow = False
        Me.XrLabel213.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel213.ForeColor = System.Drawing.Color.White
        Me.XrLabel213.LocationFloat = New DevExpress.Utils.PointFloat(189.2912!, 826.0001!)
        Me.XrLabel213.Name = "XrLabel213"
        Me.XrLabel213.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel213.SizeF = New System.Drawing.SizeF(257.3536!, 16.0!)
        Me.XrLabel213.StylePriority.UseBackColor = False
        Me.XrLabel213.StylePriority.UseBorders = False
        Me.XrLabel213.StylePriority.UseFont = False
        Me.XrLabel213.StylePriority.UseForeColor = False
        Me.XrLabel213.StylePriority.UseTextAlignment = False
        Me.XrLabel213.Text = "SAVJET, NAKNADNO NARUČENI RADOVI"
        Me.XrLabel213.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel212
        '
        Me.XrLabel212.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel212.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel212.CanGrow = False
        Me.XrLabel212.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel212.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 844.0002!)
        Me.XrLabel212.Name = "XrLabel212"
        Me.XrLabel212.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel212.SizeF = New System.Drawing.SizeF(189.2912!, 14.0!)
        Me.XrLabel212.StylePriority.UseBorderDashStyle = False
        Me.XrLabel212.StylePriority.UseBorders = False
        Me.XrLabel212.StylePriority.UseFont = False
        Me.XrLabel212.StylePriority.UseTextAlignment = False
        Me.XrLabel212.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel211
        '
        Me.XrLabel211.BackColor = System.Drawing.Color.Silver
        Me.XrLabel211.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel211.CanGrow = False
        Me.XrLabel211.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel211.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 825.9999!)
        Me.XrLabel211.Name = "XrLabel211"
        Me.XrLabel211.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel211.SizeF = New System.Drawing.SizeF(189.2912!, 16.0!)
        Me.XrLabel211.StylePriority.UseBackColor = False
        Me.XrLabel211.StylePriority.UseBorders = False
        Me.XrLabel211.StylePriority.UseFont = False
        Me.XrLabel211.StylePriority.UseTextAlignment = False
        Me.XrLabel211.Text = "BR. RADNOG NALOGA"
        Me.XrLabel211.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel210
        '
        Me.XrLabel210.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel210.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel210.CanGrow = False
        Me.XrLabel210.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel210.ForeColor = System.Drawing.Color.White
        Me.XrLabel210.LocationFloat = New DevExpress.Utils.PointFloat(613.5837!, 786.9999!)
        Me.XrLabel210.Name = "XrLabel210"
        Me.XrLabel210.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel210.SizeF = New System.Drawing.SizeF(148.9478!, 38.99994!)
        Me.XrLabel210.StylePriority.UseBackColor = False
        Me.XrLabel210.StylePriority.UseBorders = False
        Me.XrLabel210.StylePriority.UseFont = False
        Me.XrLabel210.StylePriority.UseForeColor = False
        Me.XrLabel210.StylePriority.UseTextAlignment = False
        Me.XrLabel210.Text = "POTPIS"
        Me.XrLabel210.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel209
        '
        Me.XrLabel209.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel209.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel209.CanGrow = False
        Me.XrLabel209.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel209.ForeColor = System.Drawing.Color.White
        Me.XrLabel209.LocationFloat = New DevExpress.Utils.PointFloat(467.292!, 786.9999!)
        Me.XrLabel209.Name = "XrLabel209"
        Me.XrLabel209.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel209.SizeF = New System.Drawing.SizeF(146.2919!, 38.99994!)
        Me.XrLabel209.StylePriority.UseBackColor = False
        Me.XrLabel209.StylePriority.UseBorders = False
        Me.XrLabel209.StylePriority.UseFont = False
        Me.XrLabel209.StylePriority.UseForeColor = False
        Me.XrLabel209.StylePriority.UseTextAlignment = False
        Me.XrLabel209.Text = "DATUM"
        Me.XrLabel209.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel208
        '
        Me.XrLabel208.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel208.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel208.CanGrow = False
        Me.XrLabel208.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel208.LocationFloat = New DevExpress.Utils.PointFloat(467.2921!, 772.0001!)
        Me.XrLabel208.Name = "XrLabel208"
        Me.XrLabel208.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel208.SizeF = New System.Drawing.SizeF(295.2397!, 14.95837!)
        Me.XrLabel208.StylePriority.UseBackColor = False
        Me.XrLabel208.StylePriority.UseBorders = False
        Me.XrLabel208.StylePriority.UseFont = False
        Me.XrLabel208.StylePriority.UseTextAlignment = False
        Me.XrLabel208.Text = "Datum preuzimanja vozila stranke/naručitelja:"
        Me.XrLabel208.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel207
        '
        Me.XrLabel207.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel207.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel207.CanGrow = False
        Me.XrLabel207.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel207.ForeColor = System.Drawing.Color.White
        Me.XrLabel207.LocationFloat = New DevExpress.Utils.PointFloat(304.0002!, 786.9584!)
        Me.XrLabel207.Name = "XrLabel207"
        Me.XrLabel207.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel207.SizeF = New System.Drawing.SizeF(156.7357!, 39.04144!)
        Me.XrLabel207.StylePriority.UseBackColor = False
        Me.XrLabel207.StylePriority.UseBorders = False
        Me.XrLabel207.StylePriority.UseFont = False
        Me.XrLabel207.StylePriority.UseForeColor = False
        Me.XrLabel207.StylePriority.UseTextAlignment = False
        Me.XrLabel207.Text = "POTPIS"
        Me.XrLabel207.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel206
        '
        Me.XrLabel206.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel206.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel206.CanGrow = False
        Me.XrLabel206.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel206.LocationFloat = New DevExpress.Utils.PointFloat(304.0002!, 772.0001!)
        Me.XrLabel206.Name = "XrLabel206"
        Me.XrLabel206.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel206.SizeF = New System.Drawing.SizeF(156.7357!, 14.95837!)
        Me.XrLabel206.StylePriority.UseBackColor = False
        Me.XrLabel206.StylePriority.UseBorders = False
        Me.XrLabel206.StylePriority.UseFont = False
        Me.XrLabel206.StylePriority.UseTextAlignment = False
        Me.XrLabel206.Text = "Stranka/naručitelj:"
        Me.XrLabel206.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel205
        '
        Me.XrLabel205.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel205.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel205.CanGrow = False
        Me.XrLabel205.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel205.LocationFloat = New DevExpress.Utils.PointFloat(143.8892!, 772.0001!)
        Me.XrLabel205.Name = "XrLabel205"
        Me.XrLabel205.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel205.SizeF = New System.Drawing.SizeF(156.7357!, 53.99982!)
        Me.XrLabel205.StylePriority.UseBackColor = False
        Me.XrLabel205.StylePriority.UseBorders = False
        Me.XrLabel205.StylePriority.UseFont = False
        Me.XrLabel205.StylePriority.UseTextAlignment = False
        Me.XrLabel205.Text = "Za servis, servisni savjetnik:"
        Me.XrLabel205.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel204
        '
        Me.XrLabel204.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel204.BorderWidth = 1.0!
        Me.XrLabel204.CanGrow = False
        Me.XrLabel204.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel204.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 690.0001!)
        Me.XrLabel204.Multiline = True
        Me.XrLabel204.Name = "XrLabel204"
        Me.XrLabel204.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel204.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel204.StylePriority.UseBorders = False
        Me.XrLabel204.StylePriority.UseBorderWidth = False
        Me.XrLabel204.StylePriority.UseFont = False
        Me.XrLabel204.StylePriority.UseTextAlignment = False
        Me.XrLabel204.Text = vbCrLf
        Me.XrLabel204.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel203
        '
        Me.XrLabel203.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel203.BorderWidth = 1.0!
        Me.XrLabel203.CanGrow = False
        Me.XrLabel203.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel203.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 673.9999!)
        Me.XrLabel203.Multiline = True
        Me.XrLabel203.Name = "XrLabel203"
        Me.XrLabel203.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel203.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel203.StylePriority.UseBorders = False
        Me.XrLabel203.StylePriority.UseBorderWidth = False
        Me.XrLabel203.StylePriority.UseFont = False
        Me.XrLabel203.StylePriority.UseTextAlignment = False
        Me.XrLabel203.Text = vbCrLf
        Me.XrLabel203.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel202
        '
        Me.XrLabel202.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel202.BorderWidth = 1.0!
        Me.XrLabel202.CanGrow = False
        Me.XrLabel202.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel202.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 657.9999!)
        Me.XrLabel202.Multiline = True
        Me.XrLabel202.Name = "XrLabel202"
        Me.XrLabel202.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel202.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel202.StylePriority.UseBorders = False
        Me.XrLabel202.StylePriority.UseBorderWidth = False
        Me.XrLabel202.StylePriority.UseFont = False
        Me.XrLabel202.StylePriority.UseTextAlignment = False
        Me.XrLabel202.Text = vbCrLf
        Me.XrLabel202.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel201
        '
        Me.XrLabel201.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel201.BorderWidth = 1.0!
        Me.XrLabel201.CanGrow = False
        Me.XrLabel201.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel201.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 641.9999!)
        Me.XrLabel201.Multiline = True
        Me.XrLabel201.Name = "XrLabel201"
        Me.XrLabel201.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel201.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel201.StylePriority.UseBorders = False
        Me.XrLabel201.StylePriority.UseBorderWidth = False
        Me.XrLabel201.StylePriority.UseFont = False
        Me.XrLabel201.StylePriority.UseTextAlignment = False
        Me.XrLabel201.Text = vbCrLf
        Me.XrLabel201.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel200
        '
        Me.XrLabel200.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel200.BorderWidth = 1.0!
        Me.XrLabel200.CanGrow = False
        Me.XrLabel200.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel200.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 625.9999!)
        Me.XrLabel200.Multiline = True
        Me.XrLabel200.Name = "XrLabel200"
        Me.XrLabel200.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel200.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel200.StylePriority.UseBorders = False
        Me.XrLabel200.StylePriority.UseBorderWidth = False
        Me.XrLabel200.StylePriority.UseFont = False
        Me.XrLabel200.StylePriority.UseTextAlignment = False
        Me.XrLabel200.Text = vbCrLf
        Me.XrLabel200.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel199
        '
        Me.XrLabel199.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel199.BorderWidth = 1.0!
        Me.XrLabel199.CanGrow = False
        Me.XrLabel199.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel199.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 609.9999!)
        Me.XrLabel199.Multiline = True
        Me.XrLabel199.Name = "XrLabel199"
        Me.XrLabel199.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel199.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel199.StylePriority.UseBorders = False
        Me.XrLabel199.StylePriority.UseBorderWidth = False
        Me.XrLabel199.StylePriority.UseFont = False
        Me.XrLabel199.StylePriority.UseTextAlignment = False
        Me.XrLabel199.Text = vbCrLf
        Me.XrLabel199.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel198
        '
        Me.XrLabel198.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel198.BorderWidth = 1.0!
        Me.XrLabel198.CanGrow = False
        Me.XrLabel198.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel198.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 594.0001!)
        Me.XrLabel198.Multiline = True
        Me.XrLabel198.Name = "XrLabel198"
        Me.XrLabel198.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel198.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel198.StylePriority.UseBorders = False
        Me.XrLabel198.StylePriority.UseBorderWidth = False
        Me.XrLabel198.StylePriority.UseFont = False
        Me.XrLabel198.StylePriority.UseTextAlignment = False
        Me.XrLabel198.Text = vbCrLf
        Me.XrLabel198.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel197
        '
        Me.XrLabel197.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel197.BorderWidth = 1.0!
        Me.XrLabel197.CanGrow = False
        Me.XrLabel197.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel197.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 578.0!)
        Me.XrLabel197.Multiline = True
        Me.XrLabel197.Name = "XrLabel197"
        Me.XrLabel197.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel197.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel197.StylePriority.UseBorders = False
        Me.XrLabel197.StylePriority.UseBorderWidth = False
        Me.XrLabel197.StylePriority.UseFont = False
        Me.XrLabel197.StylePriority.UseTextAlignment = False
        Me.XrLabel197.Text = vbCrLf
        Me.XrLabel197.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel196
        '
        Me.XrLabel196.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel196.BorderWidth = 1.0!
        Me.XrLabel196.CanGrow = False
        Me.XrLabel196.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel196.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 561.9998!)
        Me.XrLabel196.Multiline = True
        Me.XrLabel196.Name = "XrLabel196"
        Me.XrLabel196.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel196.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel196.StylePriority.UseBorders = False
        Me.XrLabel196.StylePriority.UseBorderWidth = False
        Me.XrLabel196.StylePriority.UseFont = False
        Me.XrLabel196.StylePriority.UseTextAlignment = False
        Me.XrLabel196.Text = vbCrLf
        Me.XrLabel196.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel195
        '
        Me.XrLabel195.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel195.BorderWidth = 1.0!
        Me.XrLabel195.CanGrow = False
        Me.XrLabel195.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel195.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 546.0!)
        Me.XrLabel195.Multiline = True
        Me.XrLabel195.Name = "XrLabel195"
        Me.XrLabel195.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel195.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel195.StylePriority.UseBorders = False
        Me.XrLabel195.StylePriority.UseBorderWidth = False
        Me.XrLabel195.StylePriority.UseFont = False
        Me.XrLabel195.StylePriority.UseTextAlignment = False
        Me.XrLabel195.Text = vbCrLf
        Me.XrLabel195.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel194
        '
        Me.XrLabel194.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel194.BorderWidth = 1.0!
        Me.XrLabel194.CanGrow = False
        Me.XrLabel194.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel194.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 529.9999!)
        Me.XrLabel194.Multiline = True
        Me.XrLabel194.Name = "XrLabel194"
        Me.XrLabel194.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel194.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel194.StylePriority.UseBorders = False
        Me.XrLabel194.StylePriority.UseBorderWidth = False
        Me.XrLabel194.StylePriority.UseFont = False
        Me.XrLabel194.StylePriority.UseTextAlignment = False
        Me.XrLabel194.Text = vbCrLf
        Me.XrLabel194.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel188
        '
        Me.XrLabel188.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel188.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel188.CanGrow = False
        Me.XrLabel188.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel188.LocationFloat = New DevExpress.Utils.PointFloat(143.3684!, 671.9999!)
        Me.XrLabel188.Name = "XrLabel188"
        Me.XrLabel188.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel188.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel188.StylePriority.UseBackColor = False
        Me.XrLabel188.StylePriority.UseBorders = False
        Me.XrLabel188.StylePriority.UseFont = False
        Me.XrLabel188.StylePriority.UseTextAlignment = False
        Me.XrLabel188.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel189
        '
        Me.XrLabel189.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel189.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel189.CanGrow = False
        Me.XrLabel189.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel189.LocationFloat = New DevExpress.Utils.PointFloat(599.6448!, 671.9999!)
        Me.XrLabel189.Name = "XrLabel189"
        Me.XrLabel189.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel189.SizeF = New System.Drawing.SizeF(164.0945!, 16.0!)
        Me.XrLabel189.StylePriority.UseBackColor = False
        Me.XrLabel189.StylePriority.UseBorders = False
        Me.XrLabel189.StylePriority.UseFont = False
        Me.XrLabel189.StylePriority.UseTextAlignment = False
        Me.XrLabel189.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel190
        '
        Me.XrLabel190.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel190.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel190.CanGrow = False
        Me.XrLabel190.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel190.LocationFloat = New DevExpress.Utils.PointFloat(599.6448!, 687.9999!)
        Me.XrLabel190.Name = "XrLabel190"
        Me.XrLabel190.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel190.SizeF = New System.Drawing.SizeF(164.0945!, 15.99988!)
        Me.XrLabel190.StylePriority.UseBackColor = False
        Me.XrLabel190.StylePriority.UseBorders = False
        Me.XrLabel190.StylePriority.UseFont = False
        Me.XrLabel190.StylePriority.UseTextAlignment = False
        Me.XrLabel190.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel191
        '
        Me.XrLabel191.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel191.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel191.CanGrow = False
        Me.XrLabel191.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel191.LocationFloat = New DevExpress.Utils.PointFloat(143.3684!, 687.9999!)
        Me.XrLabel191.Name = "XrLabel191"
        Me.XrLabel191.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel191.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel191.StylePriority.UseBackColor = False
        Me.XrLabel191.StylePriority.UseBorders = False
        Me.XrLabel191.StylePriority.UseFont = False
        Me.XrLabel191.StylePriority.UseTextAlignment = False
        Me.XrLabel191.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel184
        '
        Me.XrLabel184.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel184.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel184.CanGrow = False
        Me.XrLabel184.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel184.LocationFloat = New DevExpress.Utils.PointFloat(143.8892!, 640.0001!)
        Me.XrLabel184.Name = "XrLabel184"
        Me.XrLabel184.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel184.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel184.StylePriority.UseBackColor = False
        Me.XrLabel184.StylePriority.UseBorders = False
        Me.XrLabel184.StylePriority.UseFont = False
        Me.XrLabel184.StylePriority.UseTextAlignment = False
        Me.XrLabel184.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel185
        '
        Me.XrLabel185.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel185.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel185.CanGrow = False
        Me.XrLabel185.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel185.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 640.0001!)
        Me.XrLabel185.Name = "XrLabel185"
        Me.XrLabel185.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel185.SizeF = New System.Drawing.SizeF(164.0946!, 16.0!)
        Me.XrLabel185.StylePriority.UseBackColor = False
        Me.XrLabel185.StylePriority.UseBorders = False
        Me.XrLabel185.StylePriority.UseFont = False
        Me.XrLabel185.StylePriority.UseTextAlignment = False
        Me.XrLabel185.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel186
        '
        Me.XrLabel186.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel186.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel186.CanGrow = False
        Me.XrLabel186.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel186.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 655.9998!)
        Me.XrLabel186.Name = "XrLabel186"
        Me.XrLabel186.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel186.SizeF = New System.Drawing.SizeF(164.0946!, 16.00006!)
        Me.XrLabel186.StylePriority.UseBackColor = False
        Me.XrLabel186.StylePriority.UseBorders = False
        Me.XrLabel186.StylePriority.UseFont = False
        Me.XrLabel186.StylePriority.UseTextAlignment = False
        Me.XrLabel186.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel187
        '
        Me.XrLabel187.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel187.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel187.CanGrow = False
        Me.XrLabel187.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel187.LocationFloat = New DevExpress.Utils.PointFloat(143.8892!, 655.9998!)
        Me.XrLabel187.Name = "XrLabel187"
        Me.XrLabel187.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel187.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel187.StylePriority.UseBackColor = False
        Me.XrLabel187.StylePriority.UseBorders = False
        Me.XrLabel187.StylePriority.UseFont = False
        Me.XrLabel187.StylePriority.UseTextAlignment = False
        Me.XrLabel187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel180
        '
        Me.XrLabel180.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel180.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel180.CanGrow = False
    End Sub
End Class
