Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel

Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.XrLabel625.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 1932.917!)
        Me.XrLabel625.Name = "XrLabel625"
        Me.XrLabel625.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel625.SizeF = New System.Drawing.SizeF(276.165!, 14.00012!)
        Me.XrLabel625.StylePriority.UseBorders = False
        Me.XrLabel625.StylePriority.UseFont = False
        Me.XrLabel625.StylePriority.UseTextAlignment = False
        Me.XrLabel625.Text = "Testiranje na cesti i rezultati testiranja su nevedeni. Br. km prije testa:"
        Me.XrLabel625.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel626
        '
        Me.XrLabel626.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel626.BorderWidth = 1.0!
        Me.XrLabel626.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel626.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 1932.917!)
        Me.XrLabel626.Multiline = True
        Me.XrLabel626.Name = "XrLabel626"
        Me.XrLabel626.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel626.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel626.StylePriority.UseBorders = False
        Me.XrLabel626.StylePriority.UseBorderWidth = False
        Me.XrLabel626.StylePriority.UseFont = False
        Me.XrLabel626.StylePriority.UseTextAlignment = False
        Me.XrLabel626.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel626.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel627
        '
        Me.XrLabel627.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel627.BorderWidth = 1.0!
        Me.XrLabel627.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel627.LocationFloat = New DevExpress.Utils.PointFloat(18.85303!, 1932.917!)
        Me.XrLabel627.Multiline = True
        Me.XrLabel627.Name = "XrLabel627"
        Me.XrLabel627.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel627.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel627.StylePriority.UseBorders = False
        Me.XrLabel627.StylePriority.UseBorderWidth = False
        Me.XrLabel627.StylePriority.UseFont = False
        Me.XrLabel627.StylePriority.UseTextAlignment = False
        Me.XrLabel627.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel627.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel628
        '
        Me.XrLabel628.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel628.BorderWidth = 1.0!
        Me.XrLabel628.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel628.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 1932.917!)
        Me.XrLabel628.Multiline = True
        Me.XrLabel628.Name = "XrLabel628"
        Me.XrLabel628.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel628.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel628.StylePriority.UseBorders = False
        Me.XrLabel628.StylePriority.UseBorderWidth = False
        Me.XrLabel628.StylePriority.UseFont = False
        Me.XrLabel628.StylePriority.UseTextAlignment = False
        Me.XrLabel628.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel628.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel624
        '
        Me.XrLabel624.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel624.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel624.CanGrow = False
        Me.XrLabel624.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel624.LocationFloat = New DevExpress.Utils.PointFloat(297.4779!, 1914.917!)
        Me.XrLabel624.Name = "XrLabel624"
        Me.XrLabel624.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel624.SizeF = New System.Drawing.SizeF(463.1143!, 13.99988!)
        Me.XrLabel624.StylePriority.UseBorderDashStyle = False
        Me.XrLabel624.StylePriority.UseBorders = False
        Me.XrLabel624.StylePriority.UseFont = False
        Me.XrLabel624.StylePriority.UseTextAlignment = False
        Me.XrLabel624.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel616
        '
        Me.XrLabel616.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel616.BorderWidth = 1.0!
        Me.XrLabel616.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel616.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 1899.546!)
        Me.XrLabel616.Multiline = True
        Me.XrLabel616.Name = "XrLabel616"
        Me.XrLabel616.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel616.SizeF = New System.Drawing.SizeF(17.99994!, 14.00012!)
        Me.XrLabel616.StylePriority.UseBorders = False
        Me.XrLabel616.StylePriority.UseBorderWidth = False
        Me.XrLabel616.StylePriority.UseFont = False
        Me.XrLabel616.StylePriority.UseTextAlignment = False
        Me.XrLabel616.Text = "Da"
        Me.XrLabel616.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel617
        '
        Me.XrLabel617.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel617.BorderWidth = 1.0!
        Me.XrLabel617.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel617.LocationFloat = New DevExpress.Utils.PointFloat(0.8530934!, 1914.917!)
        Me.XrLabel617.Multiline = True
        Me.XrLabel617.Name = "XrLabel617"
        Me.XrLabel617.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel617.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel617.StylePriority.UseBorders = False
        Me.XrLabel617.StylePriority.UseBorderWidth = False
        Me.XrLabel617.StylePriority.UseFont = False
        Me.XrLabel617.StylePriority.UseTextAlignment = False
        Me.XrLabel617.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel617.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel618
        '
        Me.XrLabel618.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel618.BorderWidth = 1.0!
        Me.XrLabel618.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel618.LocationFloat = New DevExpress.Utils.PointFloat(18.85303!, 1914.917!)
        Me.XrLabel618.Multiline = True
        Me.XrLabel618.Name = "XrLabel618"
        Me.XrLabel618.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel618.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel618.StylePriority.UseBorders = False
        Me.XrLabel618.StylePriority.UseBorderWidth = False
        Me.XrLabel618.StylePriority.UseFont = False
        Me.XrLabel618.StylePriority.UseTextAlignment = False
        Me.XrLabel618.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel618.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel619
        '
        Me.XrLabel619.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel619.BorderWidth = 1.0!
        Me.XrLabel619.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel619.LocationFloat = New DevExpress.Utils.PointFloat(18.85303!, 1899.546!)
        Me.XrLabel619.Multiline = True
        Me.XrLabel619.Name = "XrLabel619"
        Me.XrLabel619.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel619.SizeF = New System.Drawing.SizeF(17.70102!, 14.00012!)
        Me.XrLabel619.StylePriority.UseBorders = False
        Me.XrLabel619.StylePriority.UseBorderWidth = False
        Me.XrLabel619.StylePriority.UseFont = False
        Me.XrLabel619.StylePriority.UseTextAlignment = False
        Me.XrLabel619.Text = "Ne"
        Me.XrLabel619.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel620
        '
        Me.XrLabel620.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel620.CanGrow = False
        Me.XrLabel620.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel620.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 1899.546!)
        Me.XrLabel620.Name = "XrLabel620"
        Me.XrLabel620.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel620.SizeF = New System.Drawing.SizeF(138.6649!, 14.0!)
        Me.XrLabel620.StylePriority.UseBorders = False
        Me.XrLabel620.StylePriority.UseFont = False
        Me.XrLabel620.StylePriority.UseTextAlignment = False
        Me.XrLabel620.Text = "PROVJERA DOKUMENATA"
        Me.XrLabel620.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel621
        '
        Me.XrLabel621.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel621.BorderWidth = 1.0!
        Me.XrLabel621.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel621.LocationFloat = New DevExpress.Utils.PointFloat(36.85309!, 1899.546!)
        Me.XrLabel621.Multiline = True
        Me.XrLabel621.Name = "XrLabel621"
        Me.XrLabel621.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel621.SizeF = New System.Drawing.SizeF(43.14691!, 14.0!)
        Me.XrLabel621.StylePriority.UseBorders = False
        Me.XrLabel621.StylePriority.UseBorderWidth = False
        Me.XrLabel621.StylePriority.UseFont = False
        Me.XrLabel621.StylePriority.UseTextAlignment = False
        Me.XrLabel621.Text = "Popraviti"
        Me.XrLabel621.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel622
        '
        Me.XrLabel622.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel622.BorderWidth = 1.0!
        Me.XrLabel622.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel622.LocationFloat = New DevExpress.Utils.PointFloat(36.85312!, 1914.917!)
        Me.XrLabel622.Multiline = True
        Me.XrLabel622.Name = "XrLabel622"
        Me.XrLabel622.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel622.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel622.StylePriority.UseBorders = False
        Me.XrLabel622.StylePriority.UseBorderWidth = False
        Me.XrLabel622.StylePriority.UseFont = False
        Me.XrLabel622.StylePriority.UseTextAlignment = False
        Me.XrLabel622.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel622.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel623
        '
        Me.XrLabel623.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel623.CanGrow = False
        Me.XrLabel623.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel623.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 1914.917!)
        Me.XrLabel623.Name = "XrLabel623"
        Me.XrLabel623.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel623.SizeF = New System.Drawing.SizeF(217.478!, 14.0!)
        Me.XrLabel623.StylePriority.UseBorders = False
        Me.XrLabel623.StylePriority.UseFont = False
        Me.XrLabel623.StylePriority.UseTextAlignment = False
        Me.XrLabel623.Text = "Da li je radni nalog potpisan od strane obje stranke?"
        Me.XrLabel623.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel615
        '
        Me.XrLabel615.BackColor = System.Drawing.Color.Indigo
        Me.XrLabel615.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel615.CanGrow = False
        Me.XrLabel615.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel615.ForeColor = System.Drawing.Color.White
        Me.XrLabel615.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1872.917!)
        Me.XrLabel615.Name = "XrLabel615"
        Me.XrLabel615.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel615.SizeF = New System.Drawing.SizeF(764.2606!, 16.0!)
        Me.XrLabel615.StylePriority.UseBackColor = False
        Me.XrLabel615.StylePriority.UseBorders = False
        Me.XrLabel615.StylePriority.UseFont = False
        Me.XrLabel615.StylePriority.UseForeColor = False
        Me.XrLabel615.StylePriority.UseTextAlignment = False
        Me.XrLabel615.Text = "PROVJERA KVALITETE USLUGE"
        Me.XrLabel615.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel614
        '
        Me.XrLabel614.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel614.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel614.CanGrow = False
        Me.XrLabel614.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel614.LocationFloat = New DevExpress.Utils.PointFloat(427.3322!, 1853.22!)
        Me.XrLabel614.Name = "XrLabel614"
        Me.XrLabel614.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel614.SizeF = New System.Drawing.SizeF(333.7815!, 14.0!)
        Me.XrLabel614.StylePriority.UseBorderDashStyle = False
        Me.XrLabel614.StylePriority.UseBorders = False
        Me.XrLabel614.StylePriority.UseFont = False
        Me.XrLabel614.StylePriority.UseTextAlignment = False
        Me.XrLabel614.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel613
        '
        Me.XrLabel613.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel613.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel613.CanGrow = False
        Me.XrLabel613.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel613.LocationFloat = New DevExpress.Utils.PointFloat(349.7071!, 1853.22!)
        Me.XrLabel613.Name = "XrLabel613"
        Me.XrLabel613.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel613.SizeF = New System.Drawing.SizeF(64.87503!, 14.0!)
        Me.XrLabel613.StylePriority.UseBorderDashStyle = False
        Me.XrLabel613.StylePriority.UseBorders = False
        Me.XrLabel613.StylePriority.UseFont = False
        Me.XrLabel613.StylePriority.UseTextAlignment = False
        Me.XrLabel613.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel612
        '
        Me.XrLabel612.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel612.CanGrow = False
        Me.XrLabel612.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel612.LocationFloat = New DevExpress.Utils.PointFloat(186.1442!, 1853.22!)
        Me.XrLabel612.Name = "XrLabel612"
        Me.XrLabel612.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel612.SizeF = New System.Drawing.SizeF(157.2566!, 14.0!)
        Me.XrLabel612.StylePriority.UseBorders = False
        Me.XrLabel612.StylePriority.UseFont = False
        Me.XrLabel612.StylePriority.UseTextAlignment = False
        Me.XrLabel612.Text = "Br. km nakon testne vožnje:"
        Me.XrLabel612.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel611
        '
        Me.XrLabel611.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel611.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel611.CanGrow = False
        Me.XrLabel611.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel611.LocationFloat = New DevExpress.Utils.PointFloat(83.37428!, 1853.22!)
        Me.XrLabel611.Name = "XrLabel611"
        Me.XrLabel611.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel611.SizeF = New System.Drawing.SizeF(96.93745!, 14.0!)
        Me.XrLabel611.StylePriority.UseBorderDashStyle = False
        Me.XrLabel611.StylePriority.UseBorders = False
        Me.XrLabel611.StylePriority.UseFont = False
        Me.XrLabel611.StylePriority.UseTextAlignment = False
        Me.XrLabel611.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel610
        '
        Me.XrLabel610.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel610.CanGrow = False
        Me.XrLabel610.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel610.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1853.22!)
        Me.XrLabel610.Name = "XrLabel610"
        Me.XrLabel610.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel610.SizeF = New System.Drawing.SizeF(79.99999!, 14.0!)
        Me.XrLabel610.StylePriority.UseBorders = False
        Me.XrLabel610.StylePriority.UseFont = False
        Me.XrLabel610.StylePriority.UseTextAlignment = False
        Me.XrLabel610.Text = "Br. km prije:"
        Me.XrLabel610.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel609
        '
        Me.XrLabel609.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel609.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel609.CanGrow = False
        Me.XrLabel609.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel609.LocationFloat = New DevExpress.Utils.PointFloat(426.8111!, 1828.917!)
        Me.XrLabel609.Name = "XrLabel609"
        Me.XrLabel609.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel609.SizeF = New System.Drawing.SizeF(333.7815!, 14.0!)
        Me.XrLabel609.StylePriority.UseBorderDashStyle = False
        Me.XrLabel609.StylePriority.UseBorders = False
        Me.XrLabel609.StylePriority.UseFont = False
        Me.XrLabel609.StylePriority.UseTextAlignment = False
        Me.XrLabel609.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel608
        '
        Me.XrLabel608.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel608.CanGrow = False
        Me.XrLabel608.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel608.LocationFloat = New DevExpress.Utils.PointFloat(359.8173!, 1828.917!)
        Me.XrLabel608.Name = "XrLabel608"
        Me.XrLabel608.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel608.SizeF = New System.Drawing.SizeF(66.99387!, 14.0!)
        Me.XrLabel608.StylePriority.UseBorders = False
        Me.XrLabel608.StylePriority.UseFont = False
        Me.XrLabel608.StylePriority.UseTextAlignment = False
        Me.XrLabel608.Text = "Napomene:"
        Me.XrLabel608.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel606
        '
        Me.XrLabel606.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel606.CanGrow = False
        Me.XrLabel606.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel606.LocationFloat = New DevExpress.Utils.PointFloat(207.0815!, 1828.917!)
        Me.XrLabel606.Name = "XrLabel606"
        Me.XrLabel606.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel606.SizeF = New System.Drawing.SizeF(97.77161!, 14.0!)
        Me.XrLabel606.StylePriority.UseBorders = False
        Me.XrLabel606.StylePriority.UseFont = False
        Me.XrLabel606.StylePriority.UseTextAlignment = False
        Me.XrLabel606.Text = "Nepotrebno"
        Me.XrLabel606.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel607
        '
        Me.XrLabel607.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel607.BorderWidth = 1.0!
        Me.XrLabel607.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel607.LocationFloat = New DevExpress.Utils.PointFloat(186.665!, 1828.917!)
        Me.XrLabel607.Multiline = True
        Me.XrLabel607.Name = "XrLabel607"
        Me.XrLabel607.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel607.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel607.StylePriority.UseBorders = False
        Me.XrLabel607.StylePriority.UseBorderWidth = False
        Me.XrLabel607.StylePriority.UseFont = False
        Me.XrLabel607.StylePriority.UseTextAlignment = False
        Me.XrLabel607.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel607.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel605
        '
        Me.XrLabel605.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel605.CanGrow = False
        Me.XrLabel605.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel605.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1828.917!)
        Me.XrLabel605.Name = "XrLabel605"
        Me.XrLabel605.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel605.SizeF = New System.Drawing.SizeF(79.99999!, 14.0!)
        Me.XrLabel605.StylePriority.UseBorders = False
        Me.XrLabel605.StylePriority.UseFont = False
        Me.XrLabel605.StylePriority.UseTextAlignment = False
        Me.XrLabel605.Text = "Testna vožnja"
        Me.XrLabel605.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel601
        '
        Me.XrLabel601.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel601.BorderWidth = 1.0!
        Me.XrLabel601.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel601.LocationFloat = New DevExpress.Utils.PointFloat(83.37428!, 1828.917!)
        Me.XrLabel601.Multiline = True
        Me.XrLabel601.Name = "XrLabel601"
        Me.XrLabel601.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel601.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel601.StylePriority.UseBorders = False
        Me.XrLabel601.StylePriority.UseBorderWidth = False
        Me.XrLabel601.StylePriority.UseFont = False
        Me.XrLabel601.StylePriority.UseTextAlignment = False
        Me.XrLabel601.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel601.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel602
        '
        Me.XrLabel602.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel602.CanGrow = False
        Me.XrLabel602.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel602.LocationFloat = New DevExpress.Utils.PointFloat(103.7904!, 1828.917!)
        Me.XrLabel602.Name = "XrLabel602"
        Me.XrLabel602.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel602.SizeF = New System.Drawing.SizeF(22.29181!, 14.0!)
        Me.XrLabel602.StylePriority.UseBorders = False
        Me.XrLabel602.StylePriority.UseFont = False
        Me.XrLabel602.StylePriority.UseTextAlignment = False
        Me.XrLabel602.Text = "DA"
        Me.XrLabel602.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel603
        '
        Me.XrLabel603.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel603.BorderWidth = 1.0!
        Me.XrLabel603.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel603.LocationFloat = New DevExpress.Utils.PointFloat(137.6035!, 1828.917!)
        Me.XrLabel603.Multiline = True
        Me.XrLabel603.Name = "XrLabel603"
        Me.XrLabel603.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel603.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel603.StylePriority.UseBorders = False
        Me.XrLabel603.StylePriority.UseBorderWidth = False
        Me.XrLabel603.StylePriority.UseFont = False
        Me.XrLabel603.StylePriority.UseTextAlignment = False
        Me.XrLabel603.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel603.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel604
        '
        Me.XrLabel604.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel604.CanGrow = False
        Me.XrLabel604.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel604.LocationFloat = New DevExpress.Utils.PointFloat(158.0199!, 1828.917!)
        Me.XrLabel604.Name = "XrLabel604"
        Me.XrLabel604.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel604.SizeF = New System.Drawing.SizeF(22.29181!, 14.0!)
        Me.XrLabel604.StylePriority.UseBorders = False
        Me.XrLabel604.StylePriority.UseFont = False
        Me.XrLabel604.StylePriority.UseTextAlignment = False
        Me.XrLabel604.Text = "NE"
        Me.XrLabel604.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel600
        '
        Me.XrLabel600.BackColor = System.Drawing.Color.Indigo
        Me.XrLabel600.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel600.CanGrow = False
        Me.XrLabel600.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel600.ForeColor = System.Drawing.Color.White
        Me.XrLabel600.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1806.422!)
        Me.XrLabel600.Name = "XrLabel600"
        Me.XrLabel600.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel600.SizeF = New System.Drawing.SizeF(764.2606!, 16.0!)
        Me.XrLabel600.StylePriority.UseBackColor = False
        Me.XrLabel600.StylePriority.UseBorders = False
        Me.XrLabel600.StylePriority.UseFont = False
        Me.XrLabel600.StylePriority.UseForeColor = False
        Me.XrLabel600.StylePriority.UseTextAlignment = False
        Me.XrLabel600.Text = "TESTNA VOŽNJA NAKON IZVRŠENIH RADOVA"
        Me.XrLabel600.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel598
        '
        Me.XrLabel598.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel598.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right),DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel598.CanGrow = False
        Me.XrLabel598.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel598.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 1759.208!)
        Me.XrLabel598.Name = "XrLabel598"
        Me.XrLabel598.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel598.SizeF = New System.Drawing.SizeF(764.2606!, 18.84106!)
        Me.XrLabel598.StylePriority.UseBackColor = False
        Me.XrLabel598.StylePriority.UseBorders = False
        Me.XrLabel598.StylePriority.UseFont = False
        Me.XrLabel598.StylePriority.UseTextAlignment = False
        Me.XrLabel598.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel599
        '
        Me.XrLabel599.BackColor = System.Drawing.Color.White
        Me.XrLabel599.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right),DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel599.CanGrow = False
        Me.XrLabel599.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel599.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 1778.049!)
        Me.XrLabel599.Name = "XrLabel599"
        Me.XrLabel599.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel599.SizeF = New System.Drawing.SizeF(764.2606!, 18.84106!)
        Me.XrLabel599.StylePriority.UseBackColor = False
        Me.XrLabel599.StylePriority.UseBorders = False
        Me.XrLabel599.StylePriority.UseFont = False
        Me.XrLabel599.StylePriority.UseTextAlignment = False
        Me.XrLabel599.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel597
        '
        Me.XrLabel597.BackColor = System.Drawing.Color.White
        Me.XrLabel597.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right),DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel597.CanGrow = False
        Me.XrLabel597.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel597.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 1701.826!)
        Me.XrLabel597.Name = "XrLabel597"
        Me.XrLabel597.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel597.SizeF = New System.Drawing.SizeF(764.2606!, 18.84106!)
        Me.XrLabel597.StylePriority.UseBackColor = False
        Me.XrLabel597.StylePriority.UseBorders = False
        Me.XrLabel597.StylePriority.UseFont = False
        Me.XrLabel597.StylePriority.UseTextAlignment = False
        Me.XrLabel597.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel595
        '
        Me.XrLabel595.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel595.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right),DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel595.CanGrow = False
        Me.XrLabel595.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel595.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 1682.985!)
        Me.XrLabel595.Name = "XrLabel595"
        Me.XrLabel595.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel595.SizeF = New System.Drawing.SizeF(764.2606!, 18.84106!)
        Me.XrLabel595.StylePriority.UseBackColor = False
        Me.XrLabel595.StylePriority.UseBorders = False
        Me.XrLabel595.StylePriority.UseFont = False
        Me.XrLabel595.StylePriority.UseTextAlignment = False
        Me.XrLabel595.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel596
        '
        Me.XrLabel596.BackColor = System.Drawing.Color.Indigo
        Me.XrLabel596.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel596.CanGrow = False
        Me.XrLabel596.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel596.ForeColor = System.Drawing.Color.White
        Me.XrLabel596.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 1666.985!)
        Me.XrLabel596.Name = "XrLabel596"
        Me.XrLabel596.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel596.SizeF = New System.Drawing.SizeF(764.2606!, 16.0!)
        Me.XrLabel596.StylePriority.UseBackColor = False
        Me.XrLabel596.StylePriority.UseBorders = False
        Me.XrLabel596.StylePriority.UseFont = False
        Me.XrLabel596.StylePriority.UseForeColor = False
        Me.XrLabel596.StylePriority.UseTextAlignment = False
        Me.XrLabel596.Text = "NAPOMENE"
        Me.XrLabel596.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel594
        '
        Me.XrLabel594.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel594.CanGrow = False
        Me.XrLabel594.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel594.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1645.878!)
        Me.XrLabel594.Name = "XrLabel594"
        Me.XrLabel594.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel594.SizeF = New System.Drawing.SizeF(764.2606!, 14.0!)
        Me.XrLabel594.StylePriority.UseBorders = False
        Me.XrLabel594.StylePriority.UseFont = False
        Me.XrLabel594.StylePriority.UseTextAlignment = False
        Me.XrLabel594.Text = "M - mehanika / K - karoserija / L - lakiranje / T - tapetarski radovi / E - elek" & _
    "trika, elektronika"
        Me.XrLabel594.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel562
        '
        Me.XrLabel562.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel562.CanGrow = False
        Me.XrLabel562.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel562.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1606.294!)
        Me.XrLabel562.Name = "XrLabel562"
        Me.XrLabel562.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel562.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.XrLabel562.StylePriority.UseBorders = False
        Me.XrLabel562.StylePriority.UseFont = False
        Me.XrLabel562.StylePriority.UseTextAlignment = False
        Me.XrLabel562.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel563
        '
        Me.XrLabel563.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel563.CanGrow = False
        Me.XrLabel563.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel563.LocationFloat = New DevExpress.Utils.PointFloat(40.11119!, 1606.294!)
        Me.XrLabel563.Name = "XrLabel563"
        Me.XrLabel563.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel563.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.XrLabel563.StylePriority.UseBorders = False
        Me.XrLabel563.StylePriority.UseFont = False
        Me.XrLabel563.StylePriority.UseTextAlignment = False
        Me.XrLabel563.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel564
        '
        Me.XrLabel564.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel564.CanGrow = False
        Me.XrLabel564.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel564.LocationFloat = New DevExpress.Utils.PointFloat(221.9232!, 1606.295!)
        Me.XrLabel564.Name = "XrLabel564"
        Me.XrLabel564.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel564.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.XrLabel564.StylePriority.UseBorders = False
        Me.XrLabel564.StylePriority.UseFont = False
        Me.XrLabel564.StylePriority.UseTextAlignment = False
        Me.XrLabel564.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel565
        '
        Me.XrLabel565.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel565.CanGrow = False
        Me.XrLabel565.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel565.LocationFloat = New DevExpress.Utils.PointFloat(484.5063!, 1606.294!)
        Me.XrLabel565.Name = "XrLabel565"
        Me.XrLabel565.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel565.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel565.StylePriority.UseBorders = False
        Me.XrLabel565.StylePriority.UseFont = False
        Me.XrLabel565.StylePriority.UseTextAlignment = False
        Me.XrLabel565.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel566
        '
        Me.XrLabel566.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel566.CanGrow = False
        Me.XrLabel566.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel566.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1606.294!)
        Me.XrLabel566.Name = "XrLabel566"
        Me.XrLabel566.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel566.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel566.StylePriority.UseBorders = False
        Me.XrLabel566.StylePriority.UseFont = False
        Me.XrLabel566.StylePriority.UseTextAlignment = False
        Me.XrLabel566.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel567
        '
        Me.XrLabel567.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel567.CanGrow = False
        Me.XrLabel567.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel567.LocationFloat = New DevExpress.Utils.PointFloat(590.3531!, 1606.295!)
        Me.XrLabel567.Name = "XrLabel567"
        Me.XrLabel567.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel567.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel567.StylePriority.UseBorders = False
        Me.XrLabel567.StylePriority.UseFont = False
        Me.XrLabel567.StylePriority.UseTextAlignment = False
        Me.XrLabel567.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel568
        '
        Me.XrLabel568.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel568.CanGrow = False
        Me.XrLabel568.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel568.LocationFloat = New DevExpress.Utils.PointFloat(643.1105!, 1606.295!)
        Me.XrLabel568.Name = "XrLabel568"
        Me.XrLabel568.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel568.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel568.StylePriority.UseBorders = False
        Me.XrLabel568.StylePriority.UseFont = False
        Me.XrLabel568.StylePriority.UseTextAlignment = False
        Me.XrLabel568.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
    End Sub

End Class
