Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the XtraReport Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrLabel669
        '
        Me.XrLabel669.StylePriority.UseTextAlignment = False
        Me.XrLabel669.Text = vbCrLf
        Me.XrLabel669.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel670
        '
        Me.XrLabel670.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel670.BorderWidth = 1.0!
        Me.XrLabel670.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel670.LocationFloat = New DevExpress.Utils.PointFloat(36.85296!, 2080.917!)
        Me.XrLabel670.Multiline = True
        Me.XrLabel670.Name = "XrLabel670"
        Me.XrLabel670.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel670.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel670.StylePriority.UseBorders = False
        Me.XrLabel670.StylePriority.UseBorderWidth = False
        Me.XrLabel670.StylePriority.UseFont = False
        Me.XrLabel670.StylePriority.UseTextAlignment = False
        Me.XrLabel670.Text = vbCrLf
        Me.XrLabel670.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel666
        '
        Me.XrLabel666.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel666.CanGrow = False
        Me.XrLabel666.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel666.LocationFloat = New DevExpress.Utils.PointFloat(79.70112!, 2080.917!)
        Me.XrLabel666.Name = "XrLabel666"
        Me.XrLabel666.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel666.SizeF = New System.Drawing.SizeF(367.5269!, 14.0!)
        Me.XrLabel666.StylePriority.UseBorders = False
        Me.XrLabel666.StylePriority.UseFont = False
        Me.XrLabel666.StylePriority.UseTextAlignment = False
        Me.XrLabel666.Text = "Zaštitne navlake su namještene (sjedalo, volan, tepisi, ručica mjenjača, ručica r" & _
    "učne kočnice)?"
        Me.XrLabel666.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel667
        '
        Me.XrLabel667.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel667.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel667.CanGrow = False
        Me.XrLabel667.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel667.LocationFloat = New DevExpress.Utils.PointFloat(447.2281!, 2080.917!)
        Me.XrLabel667.Name = "XrLabel667"
        Me.XrLabel667.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel667.SizeF = New System.Drawing.SizeF(311.5861!, 14.00012!)
        Me.XrLabel667.StylePriority.UseBorderDashStyle = False
        Me.XrLabel667.StylePriority.UseBorders = False
        Me.XrLabel667.StylePriority.UseFont = False
        Me.XrLabel667.StylePriority.UseTextAlignment = False
        Me.XrLabel667.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel663
        '
        Me.XrLabel663.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel663.BorderWidth = 1.0!
        Me.XrLabel663.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel663.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 2062.917!)
        Me.XrLabel663.Multiline = True
        Me.XrLabel663.Name = "XrLabel663"
        Me.XrLabel663.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel663.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel663.StylePriority.UseBorders = False
        Me.XrLabel663.StylePriority.UseBorderWidth = False
        Me.XrLabel663.StylePriority.UseFont = False
        Me.XrLabel663.StylePriority.UseTextAlignment = False
        Me.XrLabel663.Text = vbCrLf
        Me.XrLabel663.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel664
        '
        Me.XrLabel664.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel664.BorderWidth = 1.0!
        Me.XrLabel664.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel664.LocationFloat = New DevExpress.Utils.PointFloat(18.85306!, 2062.917!)
        Me.XrLabel664.Multiline = True
        Me.XrLabel664.Name = "XrLabel664"
        Me.XrLabel664.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel664.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel664.StylePriority.UseBorders = False
        Me.XrLabel664.StylePriority.UseBorderWidth = False
        Me.XrLabel664.StylePriority.UseFont = False
        Me.XrLabel664.StylePriority.UseTextAlignment = False
        Me.XrLabel664.Text = vbCrLf
        Me.XrLabel664.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel665
        '
        Me.XrLabel665.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel665.BorderWidth = 1.0!
        Me.XrLabel665.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel665.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 2062.917!)
        Me.XrLabel665.Multiline = True
        Me.XrLabel665.Name = "XrLabel665"
        Me.XrLabel665.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel665.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel665.StylePriority.UseBorders = False
        Me.XrLabel665.StylePriority.UseBorderWidth = False
        Me.XrLabel665.StylePriority.UseFont = False
        Me.XrLabel665.StylePriority.UseTextAlignment = False
        Me.XrLabel665.Text = vbCrLf
        Me.XrLabel665.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel662
        '
        Me.XrLabel662.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel662.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel662.CanGrow = False
        Me.XrLabel662.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel662.LocationFloat = New DevExpress.Utils.PointFloat(741.029!, 2062.917!)
        Me.XrLabel662.Name = "XrLabel662"
        Me.XrLabel662.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel662.SizeF = New System.Drawing.SizeF(18.35577!, 14.0!)
        Me.XrLabel662.StylePriority.UseBorderDashStyle = False
        Me.XrLabel662.StylePriority.UseBorders = False
        Me.XrLabel662.StylePriority.UseFont = False
        Me.XrLabel662.StylePriority.UseTextAlignment = False
        Me.XrLabel662.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel661
        '
        Me.XrLabel661.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel661.CanGrow = False
        Me.XrLabel661.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel661.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 2062.917!)
        Me.XrLabel661.Name = "XrLabel661"
        Me.XrLabel661.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel661.SizeF = New System.Drawing.SizeF(661.029!, 14.0!)
        Me.XrLabel661.StylePriority.UseBorders = False
        Me.XrLabel661.StylePriority.UseFont = False
        Me.XrLabel661.StylePriority.UseTextAlignment = False
        Me.XrLabel661.Text = "Da li je nakon konfiguracije računara vozila isti pravilno podešen, u skladu sa op" & _
    "remom (električna stakla, centralno zaključavanje, senzor za detekciju tlaka u gu" & _
    "mama, radio)?"
        Me.XrLabel661.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel660
        '
        Me.XrLabel660.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel660.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel660.CanGrow = False
        Me.XrLabel660.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel660.LocationFloat = New DevExpress.Utils.PointFloat(463.0537!, 2044.916!)
        Me.XrLabel660.Name = "XrLabel660"
        Me.XrLabel660.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel660.SizeF = New System.Drawing.SizeF(297.5385!, 14.00012!)
        Me.XrLabel660.StylePriority.UseBorderDashStyle = False
        Me.XrLabel660.StylePriority.UseBorders = False
        Me.XrLabel660.StylePriority.UseFont = False
        Me.XrLabel660.StylePriority.UseTextAlignment = False
        Me.XrLabel660.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel656
        '
        Me.XrLabel656.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel656.BorderWidth = 1.0!
        Me.XrLabel656.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel656.LocationFloat = New DevExpress.Utils.PointFloat(0.8529663!, 2044.917!)
        Me.XrLabel656.Multiline = True
        Me.XrLabel656.Name = "XrLabel656"
        Me.XrLabel656.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel656.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel656.StylePriority.UseBorders = False
        Me.XrLabel656.StylePriority.UseBorderWidth = False
        Me.XrLabel656.StylePriority.UseFont = False
        Me.XrLabel656.StylePriority.UseTextAlignment = False
        Me.XrLabel656.Text = vbCrLf
        Me.XrLabel656.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel657
        '
        Me.XrLabel657.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel657.BorderWidth = 1.0!
        Me.XrLabel657.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel657.LocationFloat = New DevExpress.Utils.PointFloat(18.8529!, 2044.917!)
        Me.XrLabel657.Multiline = True
        Me.XrLabel657.Name = "XrLabel657"
        Me.XrLabel657.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel657.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel657.StylePriority.UseBorders = False
        Me.XrLabel657.StylePriority.UseBorderWidth = False
        Me.XrLabel657.StylePriority.UseFont = False
        Me.XrLabel657.StylePriority.UseTextAlignment = False
        Me.XrLabel657.Text = vbCrLf
        Me.XrLabel657.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel658
        '
        Me.XrLabel658.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel658.BorderWidth = 1.0!
        Me.XrLabel658.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel658.LocationFloat = New DevExpress.Utils.PointFloat(36.85296!, 2044.917!)
        Me.XrLabel658.Multiline = True
        Me.XrLabel658.Name = "XrLabel658"
        Me.XrLabel658.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel658.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel658.StylePriority.UseBorders = False
        Me.XrLabel658.StylePriority.UseBorderWidth = False
        Me.XrLabel658.StylePriority.UseFont = False
        Me.XrLabel658.StylePriority.UseTextAlignment = False
        Me.XrLabel658.Text = vbCrLf
        Me.XrLabel658.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel659
        '
        Me.XrLabel659.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel659.CanGrow = False
        Me.XrLabel659.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel659.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 2044.917!)
        Me.XrLabel659.Name = "XrLabel659"
        Me.XrLabel659.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel659.SizeF = New System.Drawing.SizeF(383.0536!, 14.0!)
        Me.XrLabel659.StylePriority.UseBorders = False
        Me.XrLabel659.StylePriority.UseFont = False
        Me.XrLabel659.StylePriority.UseTextAlignment = False
        Me.XrLabel659.Text = "Sva svjetla upozorenja se nakon pokretanja motora ugase; servisni indikator je pra" & _
    "vilno podešen?"
        Me.XrLabel659.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel651
        '
        Me.XrLabel651.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel651.CanGrow = False
        Me.XrLabel651.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel651.LocationFloat = New DevExpress.Utils.PointFloat(79.70112!, 2026.917!)
        Me.XrLabel651.Name = "XrLabel651"
        Me.XrLabel651.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel651.SizeF = New System.Drawing.SizeF(412.0605!, 14.0!)
        Me.XrLabel651.StylePriority.UseBorders = False
        Me.XrLabel651.StylePriority.UseFont = False
        Me.XrLabel651.StylePriority.UseTextAlignment = False
        Me.XrLabel651.Text = "Nivo tekućine (ulje motora, tekućina za kočnice, tekućina za hlađenje) je u skladu" & _
    " sa potrebnom količinom?"
        Me.XrLabel651.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel652
        '
        Me.XrLabel652.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel652.BorderWidth = 1.0!
        Me.XrLabel652.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel652.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 2026.917!)
        Me.XrLabel652.Multiline = True
        Me.XrLabel652.Name = "XrLabel652"
        Me.XrLabel652.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel652.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel652.StylePriority.UseBorders = False
        Me.XrLabel652.StylePriority.UseBorderWidth = False
        Me.XrLabel652.StylePriority.UseFont = False
        Me.XrLabel652.StylePriority.UseTextAlignment = False
        Me.XrLabel652.Text = vbCrLf
        Me.XrLabel652.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel653
        '
        Me.XrLabel653.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel653.BorderWidth = 1.0!
        Me.XrLabel653.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel653.LocationFloat = New DevExpress.Utils.PointFloat(18.85306!, 2026.917!)
        Me.XrLabel653.Multiline = True
        Me.XrLabel653.Name = "XrLabel653"
        Me.XrLabel653.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel653.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel653.StylePriority.UseBorders = False
        Me.XrLabel653.StylePriority.UseBorderWidth = False
        Me.XrLabel653.StylePriority.UseFont = False
        Me.XrLabel653.StylePriority.UseTextAlignment = False
        Me.XrLabel653.Text = vbCrLf
        Me.XrLabel653.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel654
        '
        Me.XrLabel654.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel654.BorderWidth = 1.0!
        Me.XrLabel654.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel654.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 2026.917!)
        Me.XrLabel654.Multiline = True
        Me.XrLabel654.Name = "XrLabel654"
        Me.XrLabel654.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel654.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel654.StylePriority.UseBorders = False
        Me.XrLabel654.StylePriority.UseBorderWidth = False
        Me.XrLabel654.StylePriority.UseFont = False
        Me.XrLabel654.StylePriority.UseTextAlignment = False
        Me.XrLabel654.Text = vbCrLf
        Me.XrLabel654.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel655
        '
        Me.XrLabel655.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel655.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel655.CanGrow = False
        Me.XrLabel655.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel655.LocationFloat = New DevExpress.Utils.PointFloat(491.7616!, 2026.917!)
        Me.XrLabel655.Name = "XrLabel655"
        Me.XrLabel655.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel655.SizeF = New System.Drawing.SizeF(268.5317!, 14.00012!)
        Me.XrLabel655.StylePriority.UseBorderDashStyle = False
        Me.XrLabel655.StylePriority.UseBorders = False
        Me.XrLabel655.StylePriority.UseFont = False
        Me.XrLabel655.StylePriority.UseTextAlignment = False
        Me.XrLabel655.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel646
        '
        Me.XrLabel646.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel646.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel646.CanGrow = False
        Me.XrLabel646.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel646.LocationFloat = New DevExpress.Utils.PointFloat(304.8531!, 2008.917!)
        Me.XrLabel646.Name = "XrLabel646"
        Me.XrLabel646.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel646.SizeF = New System.Drawing.SizeF(455.7392!, 14.0!)
        Me.XrLabel646.StylePriority.UseBorderDashStyle = False
        Me.XrLabel646.StylePriority.UseBorders = False
        Me.XrLabel646.StylePriority.UseFont = False
        Me.XrLabel646.StylePriority.UseTextAlignment = False
        Me.XrLabel646.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel647
        '
        Me.XrLabel647.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel647.BorderWidth = 1.0!
        Me.XrLabel647.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel647.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 2008.917!)
        Me.XrLabel647.Multiline = True
        Me.XrLabel647.Name = "XrLabel647"
        Me.XrLabel647.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel647.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel647.StylePriority.UseBorders = False
        Me.XrLabel647.StylePriority.UseBorderWidth = False
        Me.XrLabel647.StylePriority.UseFont = False
        Me.XrLabel647.StylePriority.UseTextAlignment = False
        Me.XrLabel647.Text = vbCrLf
        Me.XrLabel647.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel648
        '
        Me.XrLabel648.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel648.BorderWidth = 1.0!
        Me.XrLabel648.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel648.LocationFloat = New DevExpress.Utils.PointFloat(18.85306!, 2008.917!)
        Me.XrLabel648.Multiline = True
        Me.XrLabel648.Name = "XrLabel648"
        Me.XrLabel648.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel648.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel648.StylePriority.UseBorders = False
        Me.XrLabel648.StylePriority.UseBorderWidth = False
        Me.XrLabel648.StylePriority.UseFont = False
        Me.XrLabel648.StylePriority.UseTextAlignment = False
        Me.XrLabel648.Text = vbCrLf
        Me.XrLabel648.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel649
        '
        Me.XrLabel649.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel649.BorderWidth = 1.0!
        Me.XrLabel649.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel649.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 2008.917!)
        Me.XrLabel649.Multiline = True
        Me.XrLabel649.Name = "XrLabel649"
        Me.XrLabel649.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel649.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel649.StylePriority.UseBorders = False
        Me.XrLabel649.StylePriority.UseBorderWidth = False
        Me.XrLabel649.StylePriority.UseFont = False
        Me.XrLabel649.StylePriority.UseTextAlignment = False
        Me.XrLabel649.Text = vbCrLf
        Me.XrLabel649.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel650
        '
        Me.XrLabel650.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel650.CanGrow = False
        Me.XrLabel650.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel650.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 2008.917!)
        Me.XrLabel650.Name = "XrLabel650"
        Me.XrLabel650.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel650.SizeF = New System.Drawing.SizeF(224.8531!, 13.99988!)
        Me.XrLabel650.StylePriority.UseBorders = False
        Me.XrLabel650.StylePriority.UseFont = False
        Me.XrLabel650.StylePriority.UseTextAlignment = False
        Me.XrLabel650.Text = "Da li vozilo djeluje pravilno nakon izvršenih intervencija?"
        Me.XrLabel650.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel637
        '
        Me.XrLabel637.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel637.CanGrow = False
        Me.XrLabel637.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel637.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 1990.917!)
        Me.XrLabel637.Name = "XrLabel637"
        Me.XrLabel637.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel637.SizeF = New System.Drawing.SizeF(363.4979!, 13.99988!)
        Me.XrLabel637.StylePriority.UseBorders = False
        Me.XrLabel637.StylePriority.UseFont = False
        Me.XrLabel637.StylePriority.UseTextAlignment = False
        Me.XrLabel637.Text = "Da li su bile obrađene sve narudžbe radova odnosno konstatacije koje je zahtjevala" & _
    " stranka?"
        Me.XrLabel637.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel638
        '
        Me.XrLabel638.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel638.BorderWidth = 1.0!
        Me.XrLabel638.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel638.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 1990.917!)
        Me.XrLabel638.Multiline = True
        Me.XrLabel638.Name = "XrLabel638"
        Me.XrLabel638.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel638.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel638.StylePriority.UseBorders = False
        Me.XrLabel638.StylePriority.UseBorderWidth = False
        Me.XrLabel638.StylePriority.UseFont = False
        Me.XrLabel638.StylePriority.UseTextAlignment = False
        Me.XrLabel638.Text = vbCrLf
        Me.XrLabel638.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel639
        '
        Me.XrLabel639.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel639.BorderWidth = 1.0!
        Me.XrLabel639.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel639.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 1976.123!)
        Me.XrLabel639.Multiline = True
        Me.XrLabel639.Name = "XrLabel639"
        Me.XrLabel639.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel639.SizeF = New System.Drawing.SizeF(43.14688!, 14.0!)
        Me.XrLabel639.StylePriority.UseBorders = False
        Me.XrLabel639.StylePriority.UseBorderWidth = False
        Me.XrLabel639.StylePriority.UseFont = False
        Me.XrLabel639.StylePriority.UseTextAlignment = False
        Me.XrLabel639.Text = "Popraviti"
        Me.XrLabel639.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel640
        '
        Me.XrLabel640.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel640.CanGrow = False
        Me.XrLabel640.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel640.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 1976.123!)
        Me.XrLabel640.Name = "XrLabel640"
        Me.XrLabel640.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel640.SizeF = New System.Drawing.SizeF(138.6649!, 14.0!)
        Me.XrLabel640.StylePriority.UseBorders = False
        Me.XrLabel640.StylePriority.UseFont = False
        Me.XrLabel640.StylePriority.UseTextAlignment = False
        Me.XrLabel640.Text = "PREGLEDI VOZILA"
        Me.XrLabel640.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel641
        '
        Me.XrLabel641.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel641.BorderWidth = 1.0!
        Me.XrLabel641.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel641.LocationFloat = New DevExpress.Utils.PointFloat(18.85306!, 1976.123!)
        Me.XrLabel641.Multiline = True
        Me.XrLabel641.Name = "XrLabel641"
        Me.XrLabel641.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel641.SizeF = New System.Drawing.SizeF(17.70102!, 14.00012!)
        Me.XrLabel641.StylePriority.UseBorders = False
        Me.XrLabel641.StylePriority.UseBorderWidth = False
        Me.XrLabel641.StylePriority.UseFont = False
        Me.XrLabel641.StylePriority.UseTextAlignment = False
        Me.XrLabel641.Text = "Ne"
        Me.XrLabel641.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel642
        '
        Me.XrLabel642.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel642.BorderWidth = 1.0!
        Me.XrLabel642.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel642.LocationFloat = New DevExpress.Utils.PointFloat(18.85306!, 1990.917!)
        Me.XrLabel642.Multiline = True
        Me.XrLabel642.Name = "XrLabel642"
        Me.XrLabel642.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel642.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel642.StylePriority.UseBorders = False
        Me.XrLabel642.StylePriority.UseBorderWidth = False
        Me.XrLabel642.StylePriority.UseFont = False
        Me.XrLabel642.StylePriority.UseTextAlignment = False
        Me.XrLabel642.Text = vbCrLf
        Me.XrLabel642.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel643
        '
        Me.XrLabel643.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel643.BorderWidth = 1.0!
        Me.XrLabel643.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel643.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 1990.917!)
        Me.XrLabel643.Multiline = True
        Me.XrLabel643.Name = "XrLabel643"
        Me.XrLabel643.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel643.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel643.StylePriority.UseBorders = False
        Me.XrLabel643.StylePriority.UseBorderWidth = False
        Me.XrLabel643.StylePriority.UseFont = False
        Me.XrLabel643.StylePriority.UseTextAlignment = False
        Me.XrLabel643.Text = vbCrLf
        Me.XrLabel643.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel644
        '
        Me.XrLabel644.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel644.BorderWidth = 1.0!
        Me.XrLabel644.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel644.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 1976.123!)
        Me.XrLabel644.Multiline = True
        Me.XrLabel644.Name = "XrLabel644"
        Me.XrLabel644.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel644.SizeF = New System.Drawing.SizeF(17.99994!, 14.00012!)
        Me.XrLabel644.StylePriority.UseBorders = False
        Me.XrLabel644.StylePriority.UseBorderWidth = False
        Me.XrLabel644.StylePriority.UseFont = False
        Me.XrLabel644.StylePriority.UseTextAlignment = False
        Me.XrLabel644.Text = "Da"
        Me.XrLabel644.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel645
        '
        Me.XrLabel645.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel645.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel645.CanGrow = False
        Me.XrLabel645.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel645.LocationFloat = New DevExpress.Utils.PointFloat(443.4979!, 1990.917!)
        Me.XrLabel645.Name = "XrLabel645"
        Me.XrLabel645.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel645.SizeF = New System.Drawing.SizeF(317.0945!, 13.99988!)
        Me.XrLabel645.StylePriority.UseBorderDashStyle = False
        Me.XrLabel645.StylePriority.UseBorders = False
        Me.XrLabel645.StylePriority.UseFont = False
        Me.XrLabel645.StylePriority.UseTextAlignment = False
        Me.XrLabel645.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel632
        '
        Me.XrLabel632.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel632.CanGrow = False
        Me.XrLabel632.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel632.LocationFloat = New DevExpress.Utils.PointFloat(79.99988!, 1950.917!)
        Me.XrLabel632.Name = "XrLabel632"
        Me.XrLabel632.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel632.SizeF = New System.Drawing.SizeF(367.2281!, 13.99988!)
        Me.XrLabel632.StylePriority.UseBorders = False
        Me.XrLabel632.StylePriority.UseFont = False
        Me.XrLabel632.StylePriority.UseTextAlignment = False
        Me.XrLabel632.Text = "Da li su pripremljeni svi potrebni obrasci za stranku: servisni pregled, servisna " & _
    "knjižica, ostalo?"
        Me.XrLabel632.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel633
        '
        Me.XrLabel633.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel633.BorderWidth = 1.0!
        Me.XrLabel633.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel633.LocationFloat = New DevExpress.Utils.PointFloat(36.85296!, 1950.917!)
        Me.XrLabel633.Multiline = True
        Me.XrLabel633.Name = "XrLabel633"
        Me.XrLabel633.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel633.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel633.StylePriority.UseBorders = False
        Me.XrLabel633.StylePriority.UseBorderWidth = False
        Me.XrLabel633.StylePriority.UseFont = False
        Me.XrLabel633.StylePriority.UseTextAlignment = False
        Me.XrLabel633.Text = vbCrLf
        Me.XrLabel633.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel634
        '
        Me.XrLabel634.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel634.BorderWidth = 1.0!
        Me.XrLabel634.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel634.LocationFloat = New DevExpress.Utils.PointFloat(18.8529!, 1950.917!)
        Me.XrLabel634.Multiline = True
        Me.XrLabel634.Name = "XrLabel634"
        Me.XrLabel634.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel634.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel634.StylePriority.UseBorders = False
        Me.XrLabel634.StylePriority.UseBorderWidth = False
        Me.XrLabel634.StylePriority.UseFont = False
        Me.XrLabel634.StylePriority.UseTextAlignment = False
        Me.XrLabel634.Text = vbCrLf
        Me.XrLabel634.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel635
        '
        Me.XrLabel635.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel635.BorderWidth = 1.0!
        Me.XrLabel635.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel635.LocationFloat = New DevExpress.Utils.PointFloat(0.8529663!, 1950.917!)
        Me.XrLabel635.Multiline = True
        Me.XrLabel635.Name = "XrLabel635"
        Me.XrLabel635.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel635.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel635.StylePriority.UseBorders = False
        Me.XrLabel635.StylePriority.UseBorderWidth = False
        Me.XrLabel635.StylePriority.UseFont = False
        Me.XrLabel635.StylePriority.UseTextAlignment = False
        Me.XrLabel635.Text = vbCrLf
        Me.XrLabel635.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel636
        '
        Me.XrLabel636.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel636.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel636.CanGrow = False
        Me.XrLabel636.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel636.LocationFloat = New DevExpress.Utils.PointFloat(447.228!, 1950.917!)
        Me.XrLabel636.Name = "XrLabel636"
        Me.XrLabel636.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel636.SizeF = New System.Drawing.SizeF(313.8857!, 13.99976!)
        Me.XrLabel636.StylePriority.UseBorderDashStyle = False
        Me.XrLabel636.StylePriority.UseBorders = False
        Me.XrLabel636.StylePriority.UseFont = False
        Me.XrLabel636.StylePriority.UseTextAlignment = False
        Me.XrLabel636.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel631
        '
        Me.XrLabel631.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel631.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel631.CanGrow = False
        Me.XrLabel631.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel631.LocationFloat = New DevExpress.Utils.PointFloat(596.0095!, 1932.917!)
        Me.XrLabel631.Name = "XrLabel631"
        Me.XrLabel631.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel631.SizeF = New System.Drawing.SizeF(165.1025!, 13.99976!)
        Me.XrLabel631.StylePriority.UseBorderDashStyle = False
        Me.XrLabel631.StylePriority.UseBorders = False
        Me.XrLabel631.StylePriority.UseFont = False
        Me.XrLabel631.StylePriority.UseTextAlignment = False
        Me.XrLabel631.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel630
        '
        Me.XrLabel630.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel630.CanGrow = False
        Me.XrLabel630.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel630.LocationFloat = New DevExpress.Utils.PointFloat(517.2828!, 1932.917!)
        Me.XrLabel630.Name = "XrLabel630"
        Me.XrLabel630.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel630.SizeF = New System.Drawing.SizeF(76.63864!, 13.99988!)
        Me.XrLabel630.StylePriority.UseBorders = False
        Me.XrLabel630.StylePriority.UseFont = False
        Me.XrLabel630.StylePriority.UseTextAlignment = False
        Me.XrLabel630.Text = "Br. km po testu:"
        Me.XrLabel630.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel629
        '
        Me.XrLabel629.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel629.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel629.CanGrow = False
        Me.XrLabel629.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel629.LocationFloat = New DevExpress.Utils.PointFloat(356.1651!, 1932.917!)
        Me.XrLabel629.Name = "XrLabel629"
        Me.XrLabel629.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel629.SizeF = New System.Drawing.SizeF(161.1178!, 13.99988!)
        Me.XrLabel629.StylePriority.UseBorderDashStyle = False
        Me.XrLabel629.StylePriority.UseBorders = False
        Me.XrLabel629.StylePriority.UseFont = False
        Me.XrLabel629.StylePriority.UseTextAlignment = False
        Me.XrLabel629.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel625
        '
        Me.XrLabel625.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel625.CanGrow = False
        Me.XrLabel625.Font = New System.Drawing.Font("Tahoma", 6.0!)

    End Sub
End Class
