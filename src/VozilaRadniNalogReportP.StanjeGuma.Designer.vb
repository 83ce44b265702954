Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'XrLabel277
        '
        Me.XrLabel277.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 971.0003!)
        Me.XrLabel277.Multiline = True
        Me.XrLabel277.Name = "XrLabel277"
        Me.XrLabel277.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel277.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel277.StylePriority.UseBorders = False
        Me.XrLabel277.StylePriority.UseBorderWidth = False
        Me.XrLabel277.StylePriority.UseFont = False
        Me.XrLabel277.StylePriority.UseTextAlignment = False
        Me.XrLabel277.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel277.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel262
        '
        Me.XrLabel262.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel262.BorderWidth = 1.0!
        Me.XrLabel262.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel262.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 971.0003!)
        Me.XrLabel262.Multiline = True
        Me.XrLabel262.Name = "XrLabel262"
        Me.XrLabel262.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel262.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel262.StylePriority.UseBorders = False
        Me.XrLabel262.StylePriority.UseBorderWidth = False
        Me.XrLabel262.StylePriority.UseFont = False
        Me.XrLabel262.StylePriority.UseTextAlignment = False
        Me.XrLabel262.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel262.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel263
        '
        Me.XrLabel263.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel263.BorderWidth = 1.0!
        Me.XrLabel263.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel263.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 987.0004!)
        Me.XrLabel263.Multiline = True
        Me.XrLabel263.Name = "XrLabel263"
        Me.XrLabel263.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel263.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel263.StylePriority.UseBorders = False
        Me.XrLabel263.StylePriority.UseBorderWidth = False
        Me.XrLabel263.StylePriority.UseFont = False
        Me.XrLabel263.StylePriority.UseTextAlignment = False
        Me.XrLabel263.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel263.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel264
        '
        Me.XrLabel264.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel264.BorderWidth = 1.0!
        Me.XrLabel264.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel264.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 1035.0!)
        Me.XrLabel264.Multiline = True
        Me.XrLabel264.Name = "XrLabel264"
        Me.XrLabel264.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel264.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel264.StylePriority.UseBorders = False
        Me.XrLabel264.StylePriority.UseBorderWidth = False
        Me.XrLabel264.StylePriority.UseFont = False
        Me.XrLabel264.StylePriority.UseTextAlignment = False
        Me.XrLabel264.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel264.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel265
        '
        Me.XrLabel265.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel265.BorderWidth = 1.0!
        Me.XrLabel265.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel265.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 1019.0!)
        Me.XrLabel265.Multiline = True
        Me.XrLabel265.Name = "XrLabel265"
        Me.XrLabel265.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel265.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel265.StylePriority.UseBorders = False
        Me.XrLabel265.StylePriority.UseBorderWidth = False
        Me.XrLabel265.StylePriority.UseFont = False
        Me.XrLabel265.StylePriority.UseTextAlignment = False
        Me.XrLabel265.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel265.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel266
        '
        Me.XrLabel266.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel266.BorderWidth = 1.0!
        Me.XrLabel266.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel266.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 1003.0!)
        Me.XrLabel266.Multiline = True
        Me.XrLabel266.Name = "XrLabel266"
        Me.XrLabel266.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel266.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel266.StylePriority.UseBorders = False
        Me.XrLabel266.StylePriority.UseBorderWidth = False
        Me.XrLabel266.StylePriority.UseFont = False
        Me.XrLabel266.StylePriority.UseTextAlignment = False
        Me.XrLabel266.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel266.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel259
        '
        Me.XrLabel259.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel259.BorderWidth = 1.0!
        Me.XrLabel259.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel259.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 923.0004!)
        Me.XrLabel259.Multiline = True
        Me.XrLabel259.Name = "XrLabel259"
        Me.XrLabel259.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel259.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel259.StylePriority.UseBorders = False
        Me.XrLabel259.StylePriority.UseBorderWidth = False
        Me.XrLabel259.StylePriority.UseFont = False
        Me.XrLabel259.StylePriority.UseTextAlignment = False
        Me.XrLabel259.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel259.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel260
        '
        Me.XrLabel260.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel260.BorderWidth = 1.0!
        Me.XrLabel260.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel260.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 939.0004!)
        Me.XrLabel260.Multiline = True
        Me.XrLabel260.Name = "XrLabel260"
        Me.XrLabel260.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel260.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel260.StylePriority.UseBorders = False
        Me.XrLabel260.StylePriority.UseBorderWidth = False
        Me.XrLabel260.StylePriority.UseFont = False
        Me.XrLabel260.StylePriority.UseTextAlignment = False
        Me.XrLabel260.Text = "*"
        Me.XrLabel260.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel261
        '
        Me.XrLabel261.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel261.BorderWidth = 1.0!
        Me.XrLabel261.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel261.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 955.0004!)
        Me.XrLabel261.Multiline = True
        Me.XrLabel261.Name = "XrLabel261"
        Me.XrLabel261.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel261.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel261.StylePriority.UseBorders = False
        Me.XrLabel261.StylePriority.UseBorderWidth = False
        Me.XrLabel261.StylePriority.UseFont = False
        Me.XrLabel261.StylePriority.UseTextAlignment = False
        Me.XrLabel261.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel261.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel258
        '
        Me.XrLabel258.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel258.BorderWidth = 1.0!
        Me.XrLabel258.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel258.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 907.0004!)
        Me.XrLabel258.Multiline = True
        Me.XrLabel258.Name = "XrLabel258"
        Me.XrLabel258.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel258.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel258.StylePriority.UseBorders = False
        Me.XrLabel258.StylePriority.UseBorderWidth = False
        Me.XrLabel258.StylePriority.UseFont = False
        Me.XrLabel258.StylePriority.UseTextAlignment = False
        Me.XrLabel258.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel258.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel257
        '
        Me.XrLabel257.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel257.BorderWidth = 1.0!
        Me.XrLabel257.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel257.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 891.0004!)
        Me.XrLabel257.Multiline = True
        Me.XrLabel257.Name = "XrLabel257"
        Me.XrLabel257.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel257.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel257.StylePriority.UseBorders = False
        Me.XrLabel257.StylePriority.UseBorderWidth = False
        Me.XrLabel257.StylePriority.UseFont = False
        Me.XrLabel257.StylePriority.UseTextAlignment = False
        Me.XrLabel257.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel257.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel256
        '
        Me.XrLabel256.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel256.BorderWidth = 1.0!
        Me.XrLabel256.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel256.LocationFloat = New DevExpress.Utils.PointFloat(3.999922!, 875.0004!)
        Me.XrLabel256.Multiline = True
        Me.XrLabel256.Name = "XrLabel256"
        Me.XrLabel256.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel256.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel256.StylePriority.UseBorders = False
        Me.XrLabel256.StylePriority.UseBorderWidth = False
        Me.XrLabel256.StylePriority.UseFont = False
        Me.XrLabel256.StylePriority.UseTextAlignment = False
        Me.XrLabel256.Text = "O"
        Me.XrLabel256.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel250
        '
        Me.XrLabel250.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel250.CanGrow = False
        Me.XrLabel250.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel250.LocationFloat = New DevExpress.Utils.PointFloat(550.2919!, 1043.0!)
        Me.XrLabel250.Name = "XrLabel250"
        Me.XrLabel250.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel250.SizeF = New System.Drawing.SizeF(105.8839!, 21.99976!)
        Me.XrLabel250.StylePriority.UseBorders = False
        Me.XrLabel250.StylePriority.UseFont = False
        Me.XrLabel250.StylePriority.UseTextAlignment = False
        Me.XrLabel250.Text = "Potrebne zamjene"
        Me.XrLabel250.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel251
        '
        Me.XrLabel251.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel251.CanGrow = False
        Me.XrLabel251.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel251.LocationFloat = New DevExpress.Utils.PointFloat(744.176!, 1043.0!)
        Me.XrLabel251.Name = "XrLabel251"
        Me.XrLabel251.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel251.SizeF = New System.Drawing.SizeF(21.0!, 21.99988!)
        Me.XrLabel251.StylePriority.UseBorders = False
        Me.XrLabel251.StylePriority.UseFont = False
        Me.XrLabel251.StylePriority.UseTextAlignment = False
        Me.XrLabel251.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel252
        '
        Me.XrLabel252.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel252.CanGrow = False
        Me.XrLabel252.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel252.LocationFloat = New DevExpress.Utils.PointFloat(722.1758!, 1043.0!)
        Me.XrLabel252.Name = "XrLabel252"
        Me.XrLabel252.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel252.SizeF = New System.Drawing.SizeF(22.00006!, 22.0!)
        Me.XrLabel252.StylePriority.UseBorders = False
        Me.XrLabel252.StylePriority.UseFont = False
        Me.XrLabel252.StylePriority.UseTextAlignment = False
        Me.XrLabel252.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel253
        '
        Me.XrLabel253.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel253.CanGrow = False
        Me.XrLabel253.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel253.LocationFloat = New DevExpress.Utils.PointFloat(700.1759!, 1043.0!)
        Me.XrLabel253.Name = "XrLabel253"
        Me.XrLabel253.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel253.SizeF = New System.Drawing.SizeF(21.99994!, 22.0!)
        Me.XrLabel253.StylePriority.UseBorders = False
        Me.XrLabel253.StylePriority.UseFont = False
        Me.XrLabel253.StylePriority.UseTextAlignment = False
        Me.XrLabel253.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel254
        '
        Me.XrLabel254.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel254.CanGrow = False
        Me.XrLabel254.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel254.LocationFloat = New DevExpress.Utils.PointFloat(678.1757!, 1043.0!)
        Me.XrLabel254.Name = "XrLabel254"
        Me.XrLabel254.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel254.SizeF = New System.Drawing.SizeF(22.00012!, 22.0!)
        Me.XrLabel254.StylePriority.UseBorders = False
        Me.XrLabel254.StylePriority.UseFont = False
        Me.XrLabel254.StylePriority.UseTextAlignment = False
        Me.XrLabel254.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel255
        '
        Me.XrLabel255.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel255.CanGrow = False
        Me.XrLabel255.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel255.LocationFloat = New DevExpress.Utils.PointFloat(656.1758!, 1043.0!)
        Me.XrLabel255.Name = "XrLabel255"
        Me.XrLabel255.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel255.SizeF = New System.Drawing.SizeF(21.99988!, 21.99988!)
        Me.XrLabel255.StylePriority.UseBorders = False
        Me.XrLabel255.StylePriority.UseFont = False
        Me.XrLabel255.StylePriority.UseTextAlignment = False
        Me.XrLabel255.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel244
        '
        Me.XrLabel244.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel244.CanGrow = False
        Me.XrLabel244.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel244.LocationFloat = New DevExpress.Utils.PointFloat(550.2919!, 1019.0!)
        Me.XrLabel244.Name = "XrLabel244"
        Me.XrLabel244.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel244.SizeF = New System.Drawing.SizeF(105.8839!, 23.99994!)
        Me.XrLabel244.StylePriority.UseBorders = False
        Me.XrLabel244.StylePriority.UseFont = False
        Me.XrLabel244.StylePriority.UseTextAlignment = False
        Me.XrLabel244.Text = "Tlak guma u barima"
        Me.XrLabel244.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel245
        '
        Me.XrLabel245.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel245.CanGrow = False
        Me.XrLabel245.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel245.LocationFloat = New DevExpress.Utils.PointFloat(744.176!, 1019.0!)
        Me.XrLabel245.Name = "XrLabel245"
        Me.XrLabel245.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel245.SizeF = New System.Drawing.SizeF(21.0!, 23.99994!)
        Me.XrLabel245.StylePriority.UseBorders = False
        Me.XrLabel245.StylePriority.UseFont = False
        Me.XrLabel245.StylePriority.UseTextAlignment = False
        Me.XrLabel245.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel246
        '
        Me.XrLabel246.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel246.CanGrow = False
        Me.XrLabel246.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel246.LocationFloat = New DevExpress.Utils.PointFloat(722.1758!, 1019.0!)
        Me.XrLabel246.Name = "XrLabel246"
        Me.XrLabel246.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel246.SizeF = New System.Drawing.SizeF(22.00006!, 24.0!)
        Me.XrLabel246.StylePriority.UseBorders = False
        Me.XrLabel246.StylePriority.UseFont = False
        Me.XrLabel246.StylePriority.UseTextAlignment = False
        Me.XrLabel246.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel247
        '
        Me.XrLabel247.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel247.CanGrow = False
        Me.XrLabel247.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel247.LocationFloat = New DevExpress.Utils.PointFloat(700.1759!, 1019.0!)
        Me.XrLabel247.Name = "XrLabel247"
        Me.XrLabel247.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel247.SizeF = New System.Drawing.SizeF(21.99994!, 24.0!)
        Me.XrLabel247.StylePriority.UseBorders = False
        Me.XrLabel247.StylePriority.UseFont = False
        Me.XrLabel247.StylePriority.UseTextAlignment = False
        Me.XrLabel247.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel248
        '
        Me.XrLabel248.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel248.CanGrow = False
        Me.XrLabel248.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel248.LocationFloat = New DevExpress.Utils.PointFloat(678.1758!, 1019.0!)
        Me.XrLabel248.Name = "XrLabel248"
        Me.XrLabel248.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel248.SizeF = New System.Drawing.SizeF(22.00006!, 24.0!)
        Me.XrLabel248.StylePriority.UseBorders = False
        Me.XrLabel248.StylePriority.UseFont = False
        Me.XrLabel248.StylePriority.UseTextAlignment = False
        Me.XrLabel248.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel249
        '
        Me.XrLabel249.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel249.CanGrow = False
        Me.XrLabel249.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel249.LocationFloat = New DevExpress.Utils.PointFloat(656.1758!, 1019.0!)
        Me.XrLabel249.Name = "XrLabel249"
        Me.XrLabel249.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel249.SizeF = New System.Drawing.SizeF(22.0!, 23.99994!)
        Me.XrLabel249.StylePriority.UseBorders = False
        Me.XrLabel249.StylePriority.UseFont = False
        Me.XrLabel249.StylePriority.UseTextAlignment = False
        Me.XrLabel249.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel239
        '
        Me.XrLabel239.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel239.CanGrow = False
        Me.XrLabel239.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel239.LocationFloat = New DevExpress.Utils.PointFloat(656.1758!, 995.0002!)
        Me.XrLabel239.Name = "XrLabel239"
        Me.XrLabel239.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel239.SizeF = New System.Drawing.SizeF(21.99988!, 24.0!)
        Me.XrLabel239.StylePriority.UseBorders = False
        Me.XrLabel239.StylePriority.UseFont = False
        Me.XrLabel239.StylePriority.UseTextAlignment = False
        Me.XrLabel239.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel240
        '
        Me.XrLabel240.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel240.CanGrow = False
        Me.XrLabel240.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel240.LocationFloat = New DevExpress.Utils.PointFloat(678.1757!, 995.0002!)
        Me.XrLabel240.Name = "XrLabel240"
        Me.XrLabel240.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel240.SizeF = New System.Drawing.SizeF(22.00012!, 24.0!)
        Me.XrLabel240.StylePriority.UseBorders = False
        Me.XrLabel240.StylePriority.UseFont = False
        Me.XrLabel240.StylePriority.UseTextAlignment = False
        Me.XrLabel240.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel241
        '
        Me.XrLabel241.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel241.CanGrow = False
        Me.XrLabel241.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel241.LocationFloat = New DevExpress.Utils.PointFloat(700.1759!, 995.0001!)
        Me.XrLabel241.Name = "XrLabel241"
        Me.XrLabel241.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel241.SizeF = New System.Drawing.SizeF(21.99994!, 23.99994!)
        Me.XrLabel241.StylePriority.UseBorders = False
        Me.XrLabel241.StylePriority.UseFont = False
        Me.XrLabel241.StylePriority.UseTextAlignment = False
        Me.XrLabel241.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel242
        '
        Me.XrLabel242.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel242.CanGrow = False
        Me.XrLabel242.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel242.LocationFloat = New DevExpress.Utils.PointFloat(722.1758!, 995.0001!)
        Me.XrLabel242.Name = "XrLabel242"
        Me.XrLabel242.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel242.SizeF = New System.Drawing.SizeF(22.00006!, 23.99994!)
        Me.XrLabel242.StylePriority.UseBorders = False
        Me.XrLabel242.StylePriority.UseFont = False
        Me.XrLabel242.StylePriority.UseTextAlignment = False
        Me.XrLabel242.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel243
        '
        Me.XrLabel243.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel243.CanGrow = False
        Me.XrLabel243.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel243.LocationFloat = New DevExpress.Utils.PointFloat(744.1761!, 995.0002!)
        Me.XrLabel243.Name = "XrLabel243"
        Me.XrLabel243.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel243.SizeF = New System.Drawing.SizeF(21.0!, 24.0!)
        Me.XrLabel243.StylePriority.UseBorders = False
        Me.XrLabel243.StylePriority.UseFont = False
        Me.XrLabel243.StylePriority.UseTextAlignment = False
        Me.XrLabel243.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel238
        '
        Me.XrLabel238.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel238.CanGrow = False
        Me.XrLabel238.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel238.LocationFloat = New DevExpress.Utils.PointFloat(550.2919!, 995.0002!)
        Me.XrLabel238.Name = "XrLabel238"
        Me.XrLabel238.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel238.SizeF = New System.Drawing.SizeF(105.8839!, 24.0!)
        Me.XrLabel238.StylePriority.UseBorders = False
        Me.XrLabel238.StylePriority.UseFont = False
        Me.XrLabel238.StylePriority.UseTextAlignment = False
        Me.XrLabel238.Text = "Dubina profila u mm"
        Me.XrLabel238.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel237
        '
        Me.XrLabel237.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel237.CanGrow = False
        Me.XrLabel237.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel237.LocationFloat = New DevExpress.Utils.PointFloat(744.176!, 971.0003!)
        Me.XrLabel237.Name = "XrLabel237"
        Me.XrLabel237.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel237.SizeF = New System.Drawing.SizeF(21.0!, 23.99982!)
        Me.XrLabel237.StylePriority.UseBorders = False
        Me.XrLabel237.StylePriority.UseFont = False
        Me.XrLabel237.StylePriority.UseTextAlignment = False
        Me.XrLabel237.Text = "Rez"
        Me.XrLabel237.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel236
        '
        Me.XrLabel236.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel236.CanGrow = False
        Me.XrLabel236.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel236.LocationFloat = New DevExpress.Utils.PointFloat(722.1758!, 971.0004!)
        Me.XrLabel236.Name = "XrLabel236"
        Me.XrLabel236.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel236.SizeF = New System.Drawing.SizeF(22.00006!, 23.99976!)
        Me.XrLabel236.StylePriority.UseBorders = False
        Me.XrLabel236.StylePriority.UseFont = False
        Me.XrLabel236.StylePriority.UseTextAlignment = False
        Me.XrLabel236.Text = "ZL"
        Me.XrLabel236.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel235
        '
        Me.XrLabel235.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel235.CanGrow = False
        Me.XrLabel235.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel235.LocationFloat = New DevExpress.Utils.PointFloat(700.1758!, 971.0003!)
        Me.XrLabel235.Name = "XrLabel235"
        Me.XrLabel235.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel235.SizeF = New System.Drawing.SizeF(22.0!, 23.99982!)
        Me.XrLabel235.StylePriority.UseBorders = False
        Me.XrLabel235.StylePriority.UseFont = False
        Me.XrLabel235.StylePriority.UseTextAlignment = False
        Me.XrLabel235.Text = "ZD"
        Me.XrLabel235.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel234
        '
        Me.XrLabel234.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel234.CanGrow = False
        Me.XrLabel234.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel234.LocationFloat = New DevExpress.Utils.PointFloat(678.1758!, 971.0004!)
        Me.XrLabel234.Name = "XrLabel234"
        Me.XrLabel234.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel234.SizeF = New System.Drawing.SizeF(22.00006!, 23.99976!)
        Me.XrLabel234.StylePriority.UseBorders = False
        Me.XrLabel234.StylePriority.UseFont = False
        Me.XrLabel234.StylePriority.UseTextAlignment = False
        Me.XrLabel234.Text = "SL"
        Me.XrLabel234.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel233
        '
        Me.XrLabel233.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel233.CanGrow = False
        Me.XrLabel233.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel233.LocationFloat = New DevExpress.Utils.PointFloat(656.1758!, 971.0003!)
        Me.XrLabel233.Name = "XrLabel233"
        Me.XrLabel233.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel233.SizeF = New System.Drawing.SizeF(22.0!, 23.99988!)
        Me.XrLabel233.StylePriority.UseBorders = False
        Me.XrLabel233.StylePriority.UseFont = False
        Me.XrLabel233.StylePriority.UseTextAlignment = False
        Me.XrLabel233.Text = "SD"
        Me.XrLabel233.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel232
        '
        Me.XrLabel232.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel232.CanGrow = False
        Me.XrLabel232.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel232.LocationFloat = New DevExpress.Utils.PointFloat(550.2918!, 971.0001!)
        Me.XrLabel232.Name = "XrLabel232"
        Me.XrLabel232.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel232.SizeF = New System.Drawing.SizeF(105.884!, 24.0!)
        Me.XrLabel232.StylePriority.UseBorders = False
        Me.XrLabel232.StylePriority.UseFont = False
        Me.XrLabel232.StylePriority.UseTextAlignment = False
        Me.XrLabel232.Text = "STANJE GUMA"
        Me.XrLabel232.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel230
        '
        Me.XrLabel230.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel230.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel230.CanGrow = False
        Me.XrLabel230.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel230.LocationFloat = New DevExpress.Utils.PointFloat(596.0098!, 913.4432!)
        Me.XrLabel230.Name = "XrLabel230"
        Me.XrLabel230.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel230.SizeF = New System.Drawing.SizeF(165.1038!, 14.95837!)
        Me.XrLabel230.StylePriority.UseBackColor = False
        Me.XrLabel230.StylePriority.UseBorders = False
        Me.XrLabel230.StylePriority.UseFont = False
        Me.XrLabel230.StylePriority.UseTextAlignment = False
        Me.XrLabel230.Text = "Stranka/naručitelj:"
        Me.XrLabel230.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel231
        '
        Me.XrLabel231.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel231.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel231.CanGrow = False
        Me.XrLabel231.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel231.ForeColor = System.Drawing.Color.White
        Me.XrLabel231.LocationFloat = New DevExpress.Utils.PointFloat(596.0098!, 928.4021!)
        Me.XrLabel231.Name = "XrLabel231"
        Me.XrLabel231.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel231.SizeF = New System.Drawing.SizeF(165.1038!, 29.59814!)
        Me.XrLabel231.StylePriority.UseBackColor = False
        Me.XrLabel231.StylePriority.UseBorders = False
        Me.XrLabel231.StylePriority.UseFont = False
        Me.XrLabel231.StylePriority.UseForeColor = False
        Me.XrLabel231.StylePriority.UseTextAlignment = False
        Me.XrLabel231.Text = "POTPIS"
        Me.XrLabel231.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel229
        '
        Me.XrLabel229.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel229.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel229.CanGrow = False
        Me.XrLabel229.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel229.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 913.4432!)
        Me.XrLabel229.Name = "XrLabel229"
        Me.XrLabel229.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel229.SizeF = New System.Drawing.SizeF(156.7357!, 28.55688!)
        Me.XrLabel229.StylePriority.UseBackColor = False
        Me.XrLabel229.StylePriority.UseBorders = False
        Me.XrLabel229.StylePriority.UseFont = False
        Me.XrLabel229.StylePriority.UseTextAlignment = False
        Me.XrLabel229.Text = "Za servis, servisni savjetnik:"
        Me.XrLabel229.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel228
        '
        Me.XrLabel228.BackColor = System.Drawing.Color.Silver
        Me.XrLabel228.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel228.CanGrow = False
        Me.XrLabel228.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel228.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 859.0001!)
        Me.XrLabel228.Name = "XrLabel228"
        Me.XrLabel228.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel228.SizeF = New System.Drawing.SizeF(189.2912!, 16.00018!)
        Me.XrLabel228.StylePriority.UseBackColor = False
        Me.XrLabel228.StylePriority.UseBorders = False
        Me.XrLabel228.StylePriority.UseFont = False
        Me.XrLabel228.StylePriority.UseTextAlignment = False
        Me.XrLabel228.Text = "KONTROLE TOČKE"
        Me.XrLabel228.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel227
        '
        Me.XrLabel227.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel227.BorderWidth = 1.0!
        Me.XrLabel227.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel227.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 891.0001!)
        Me.XrLabel227.Multiline = True
        Me.XrLabel227.Name = "XrLabel227"
        Me.XrLabel227.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel227.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel227.StylePriority.UseBorders = False
        Me.XrLabel227.StylePriority.UseBorderWidth = False
        Me.XrLabel227.StylePriority.UseFont = False
        Me.XrLabel227.StylePriority.UseTextAlignment = False
        Me.XrLabel227.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel227.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel226
        '
        Me.XrLabel226.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel226.BorderWidth = 1.0!
        Me.XrLabel226.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel226.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 875.0002!)
        Me.XrLabel226.Multiline = True
        Me.XrLabel226.Name = "XrLabel226"
        Me.XrLabel226.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel226.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel226.StylePriority.UseBorders = False
        Me.XrLabel226.StylePriority.UseBorderWidth = False
        Me.XrLabel226.StylePriority.UseFont = False
        Me.XrLabel226.StylePriority.UseTextAlignment = False
        Me.XrLabel226.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel226.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel225
        '
        Me.XrLabel225.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel225.BorderWidth = 1.0!
        Me.XrLabel225.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel225.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 859.0001!)
        Me.XrLabel225.Multiline = True
        Me.XrLabel225.Name = "XrLabel225"
        Me.XrLabel225.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel225.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel225.StylePriority.UseBorders = False
        Me.XrLabel225.StylePriority.UseBorderWidth = False
        Me.XrLabel225.StylePriority.UseFont = False
        Me.XrLabel225.StylePriority.UseTextAlignment = False
        Me.XrLabel225.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel225.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel224
        '
        Me.XrLabel224.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel224.BorderWidth = 1.0!
        Me.XrLabel224.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel224.LocationFloat = New DevExpress.Utils.PointFloat(600.1658!, 843.0001!)
        Me.XrLabel224.Multiline = True
        Me.XrLabel224.Name = "XrLabel224"
        Me.XrLabel224.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    End Sub

End Class
