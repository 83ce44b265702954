Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VozilaRadniNalogReportP))
        Me.XrLabel387.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel388.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel388.BorderWidth = 1.0!
        Me.XrLabel388.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel388.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 787.0!)
        Me.XrLabel388.Multiline = True
        Me.XrLabel388.Name = "XrLabel388"
        Me.XrLabel388.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel388.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel388.StylePriority.UseBorders = False
        Me.XrLabel388.StylePriority.UseBorderWidth = False
        Me.XrLabel388.StylePriority.UseFont = False
        Me.XrLabel388.StylePriority.UseTextAlignment = False
        Me.XrLabel388.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel388.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel389
        '
        Me.XrLabel389.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel389.BorderWidth = 1.0!
        Me.XrLabel389.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel389.LocationFloat = New DevExpress.Utils.PointFloat(22.00003!, 786.9999!)
        Me.XrLabel389.Multiline = True
        Me.XrLabel389.Name = "XrLabel389"
        Me.XrLabel389.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel389.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel389.StylePriority.UseBorders = False
        Me.XrLabel389.StylePriority.UseBorderWidth = False
        Me.XrLabel389.StylePriority.UseFont = False
        Me.XrLabel389.StylePriority.UseTextAlignment = False
        Me.XrLabel389.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel389.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel390
        '
        Me.XrLabel390.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel390.BorderWidth = 1.0!
        Me.XrLabel390.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel390.LocationFloat = New DevExpress.Utils.PointFloat(22.00003!, 801.9999!)
        Me.XrLabel390.Multiline = True
        Me.XrLabel390.Name = "XrLabel390"
        Me.XrLabel390.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel390.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel390.StylePriority.UseBorders = False
        Me.XrLabel390.StylePriority.UseBorderWidth = False
        Me.XrLabel390.StylePriority.UseFont = False
        Me.XrLabel390.StylePriority.UseTextAlignment = False
        Me.XrLabel390.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel390.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel391
        '
        Me.XrLabel391.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel391.BorderWidth = 1.0!
        Me.XrLabel391.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel391.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 802.0!)
        Me.XrLabel391.Multiline = True
        Me.XrLabel391.Name = "XrLabel391"
        Me.XrLabel391.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel391.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel391.StylePriority.UseBorders = False
        Me.XrLabel391.StylePriority.UseBorderWidth = False
        Me.XrLabel391.StylePriority.UseFont = False
        Me.XrLabel391.StylePriority.UseTextAlignment = False
        Me.XrLabel391.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel391.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel392
        '
        Me.XrLabel392.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel392.BorderWidth = 1.0!
        Me.XrLabel392.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel392.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 801.9999!)
        Me.XrLabel392.Multiline = True
        Me.XrLabel392.Name = "XrLabel392"
        Me.XrLabel392.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel392.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel392.StylePriority.UseBorders = False
        Me.XrLabel392.StylePriority.UseBorderWidth = False
        Me.XrLabel392.StylePriority.UseFont = False
        Me.XrLabel392.StylePriority.UseTextAlignment = False
        Me.XrLabel392.Text = "Nastavak za sigur. vijak"
        Me.XrLabel392.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel381
        '
        Me.XrLabel381.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel381.CanGrow = False
        Me.XrLabel381.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel381.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel381.LocationFloat = New DevExpress.Utils.PointFloat(25.99999!, 284.2222!)
        Me.XrLabel381.Name = "XrLabel381"
        Me.XrLabel381.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel381.SizeF = New System.Drawing.SizeF(13.70102!, 15.7778!)
        Me.XrLabel381.StylePriority.UseBorders = False
        Me.XrLabel381.StylePriority.UseFont = False
        Me.XrLabel381.StylePriority.UseForeColor = False
        Me.XrLabel381.StylePriority.UseTextAlignment = False
        Me.XrLabel381.Text = "P"
        Me.XrLabel381.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel382
        '
        Me.XrLabel382.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel382.CanGrow = False
        Me.XrLabel382.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel382.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel382.LocationFloat = New DevExpress.Utils.PointFloat(44.02087!, 284.2222!)
        Me.XrLabel382.Name = "XrLabel382"
        Me.XrLabel382.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel382.SizeF = New System.Drawing.SizeF(13.68011!, 15.77777!)
        Me.XrLabel382.StylePriority.UseBorders = False
        Me.XrLabel382.StylePriority.UseFont = False
        Me.XrLabel382.StylePriority.UseForeColor = False
        Me.XrLabel382.StylePriority.UseTextAlignment = False
        Me.XrLabel382.Text = "S"
        Me.XrLabel382.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel383
        '
        Me.XrLabel383.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel383.CanGrow = False
        Me.XrLabel383.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel383.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel383.LocationFloat = New DevExpress.Utils.PointFloat(7.999992!, 284.2222!)
        Me.XrLabel383.Name = "XrLabel383"
        Me.XrLabel383.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel383.SizeF = New System.Drawing.SizeF(13.99997!, 15.7778!)
        Me.XrLabel383.StylePriority.UseBorders = False
        Me.XrLabel383.StylePriority.UseFont = False
        Me.XrLabel383.StylePriority.UseForeColor = False
        Me.XrLabel383.StylePriority.UseTextAlignment = False
        Me.XrLabel383.Text = "O"
        Me.XrLabel383.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel380
        '
        Me.XrLabel380.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel380.CanGrow = False
        Me.XrLabel380.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel380.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel380.LocationFloat = New DevExpress.Utils.PointFloat(258.0001!, 284.2222!)
        Me.XrLabel380.Name = "XrLabel380"
        Me.XrLabel380.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel380.SizeF = New System.Drawing.SizeF(13.99997!, 15.7778!)
        Me.XrLabel380.StylePriority.UseBorders = False
        Me.XrLabel380.StylePriority.UseFont = False
        Me.XrLabel380.StylePriority.UseForeColor = False
        Me.XrLabel380.StylePriority.UseTextAlignment = False
        Me.XrLabel380.Text = "O"
        Me.XrLabel380.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel379
        '
        Me.XrLabel379.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel379.CanGrow = False
        Me.XrLabel379.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel379.LocationFloat = New DevExpress.Utils.PointFloat(4.000007!, 1049.0!)
        Me.XrLabel379.Multiline = True
        Me.XrLabel379.Name = "XrLabel379"
        Me.XrLabel379.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel379.SizeF = New System.Drawing.SizeF(182.0!, 28.0!)
        Me.XrLabel379.StylePriority.UseBorders = False
        Me.XrLabel379.StylePriority.UseFont = False
        Me.XrLabel379.StylePriority.UseTextAlignment = False
        Me.XrLabel379.Text = "*Legenda: O - Odgovarajuće P - Popravak" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S - Suglasnost str" & _
    "anke (sa oznakom polja stranka potvrđuje narudžbu popravke)."
        Me.XrLabel379.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel376
        '
        Me.XrLabel376.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel376.BorderWidth = 1.0!
        Me.XrLabel376.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel376.LocationFloat = New DevExpress.Utils.PointFloat(39.99998!, 756.9717!)
        Me.XrLabel376.Multiline = True
        Me.XrLabel376.Name = "XrLabel376"
        Me.XrLabel376.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel376.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel376.StylePriority.UseBorders = False
        Me.XrLabel376.StylePriority.UseBorderWidth = False
        Me.XrLabel376.StylePriority.UseFont = False
        Me.XrLabel376.StylePriority.UseTextAlignment = False
        Me.XrLabel376.Text = "Navig CD/SD kart."
        Me.XrLabel376.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel377
        '
        Me.XrLabel377.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel377.BorderWidth = 1.0!
        Me.XrLabel377.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel377.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 756.9717!)
        Me.XrLabel377.Multiline = True
        Me.XrLabel377.Name = "XrLabel377"
        Me.XrLabel377.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel377.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel377.StylePriority.UseBorders = False
        Me.XrLabel377.StylePriority.UseBorderWidth = False
        Me.XrLabel377.StylePriority.UseFont = False
        Me.XrLabel377.StylePriority.UseTextAlignment = False
        Me.XrLabel377.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel377.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel378
        '
        Me.XrLabel378.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel378.BorderWidth = 1.0!
        Me.XrLabel378.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel378.LocationFloat = New DevExpress.Utils.PointFloat(21.99999!, 756.9717!)
        Me.XrLabel378.Multiline = True
        Me.XrLabel378.Name = "XrLabel378"
        Me.XrLabel378.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel378.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel378.StylePriority.UseBorders = False
        Me.XrLabel378.StylePriority.UseBorderWidth = False
        Me.XrLabel378.StylePriority.UseFont = False
        Me.XrLabel378.StylePriority.UseTextAlignment = False
        Me.XrLabel378.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel378.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel373
        '
        Me.XrLabel373.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel373.BorderWidth = 1.0!
        Me.XrLabel373.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel373.LocationFloat = New DevExpress.Utils.PointFloat(21.99999!, 741.9301!)
        Me.XrLabel373.Multiline = True
        Me.XrLabel373.Name = "XrLabel373"
        Me.XrLabel373.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel373.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel373.StylePriority.UseBorders = False
        Me.XrLabel373.StylePriority.UseBorderWidth = False
        Me.XrLabel373.StylePriority.UseFont = False
        Me.XrLabel373.StylePriority.UseTextAlignment = False
        Me.XrLabel373.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel373.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel374
        '
        Me.XrLabel374.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel374.BorderWidth = 1.0!
        Me.XrLabel374.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel374.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 741.9301!)
        Me.XrLabel374.Multiline = True
        Me.XrLabel374.Name = "XrLabel374"
        Me.XrLabel374.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel374.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel374.StylePriority.UseBorders = False
        Me.XrLabel374.StylePriority.UseBorderWidth = False
        Me.XrLabel374.StylePriority.UseFont = False
        Me.XrLabel374.StylePriority.UseTextAlignment = False
        Me.XrLabel374.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel374.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel375
        '
        Me.XrLabel375.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel375.BorderWidth = 1.0!
        Me.XrLabel375.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel375.LocationFloat = New DevExpress.Utils.PointFloat(39.99998!, 741.9301!)
        Me.XrLabel375.Multiline = True
        Me.XrLabel375.Name = "XrLabel375"
        Me.XrLabel375.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel375.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel375.StylePriority.UseBorders = False
        Me.XrLabel375.StylePriority.UseBorderWidth = False
        Me.XrLabel375.StylePriority.UseFont = False
        Me.XrLabel375.StylePriority.UseTextAlignment = False
        Me.XrLabel375.Text = "Reflektirajući prsluk"
        Me.XrLabel375.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel372
        '
        Me.XrLabel372.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel372.BorderWidth = 1.0!
        Me.XrLabel372.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel372.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 727.1384!)
        Me.XrLabel372.Multiline = True
        Me.XrLabel372.Name = "XrLabel372"
        Me.XrLabel372.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel372.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel372.StylePriority.UseBorders = False
        Me.XrLabel372.StylePriority.UseBorderWidth = False
        Me.XrLabel372.StylePriority.UseFont = False
        Me.XrLabel372.StylePriority.UseTextAlignment = False
        Me.XrLabel372.Text = "Obavezna oprema (rokt)"
        Me.XrLabel372.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel368
        '
        Me.XrLabel368.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel368.BorderWidth = 1.0!
        Me.XrLabel368.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel368.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 713.1384!)
        Me.XrLabel368.Multiline = True
        Me.XrLabel368.Name = "XrLabel368"
        Me.XrLabel368.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel368.SizeF = New System.Drawing.SizeF(17.99999!, 14.0!)
        Me.XrLabel368.StylePriority.UseBorders = False
        Me.XrLabel368.StylePriority.UseBorderWidth = False
        Me.XrLabel368.StylePriority.UseFont = False
        Me.XrLabel368.StylePriority.UseTextAlignment = False
        Me.XrLabel368.Text = "DA"
        Me.XrLabel368.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel369
        '
        Me.XrLabel369.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel369.BorderWidth = 1.0!
        Me.XrLabel369.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel369.LocationFloat = New DevExpress.Utils.PointFloat(21.99999!, 713.1384!)
        Me.XrLabel369.Multiline = True
        Me.XrLabel369.Name = "XrLabel369"
        Me.XrLabel369.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel369.SizeF = New System.Drawing.SizeF(18.0!, 14.0!)
        Me.XrLabel369.StylePriority.UseBorders = False
        Me.XrLabel369.StylePriority.UseBorderWidth = False
        Me.XrLabel369.StylePriority.UseFont = False
        Me.XrLabel369.StylePriority.UseTextAlignment = False
        Me.XrLabel369.Text = "NE"
        Me.XrLabel369.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel370
        '
        Me.XrLabel370.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel370.BorderWidth = 1.0!
        Me.XrLabel370.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel370.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 727.1384!)
        Me.XrLabel370.Multiline = True
        Me.XrLabel370.Name = "XrLabel370"
        Me.XrLabel370.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel370.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel370.StylePriority.UseBorders = False
        Me.XrLabel370.StylePriority.UseBorderWidth = False
        Me.XrLabel370.StylePriority.UseFont = False
        Me.XrLabel370.StylePriority.UseTextAlignment = False
        Me.XrLabel370.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel370.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel371
        '
        Me.XrLabel371.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel371.BorderWidth = 1.0!
        Me.XrLabel371.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel371.LocationFloat = New DevExpress.Utils.PointFloat(21.99999!, 727.1384!)
        Me.XrLabel371.Multiline = True
        Me.XrLabel371.Name = "XrLabel371"
        Me.XrLabel371.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel371.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel371.StylePriority.UseBorders = False
        Me.XrLabel371.StylePriority.UseBorderWidth = False
        Me.XrLabel371.StylePriority.UseFont = False
        Me.XrLabel371.StylePriority.UseTextAlignment = False
        Me.XrLabel371.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel371.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel367
        '
        Me.XrLabel367.BackColor = System.Drawing.Color.Silver
        Me.XrLabel367.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel367.CanGrow = False
        Me.XrLabel367.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel367.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 697.1384!)
        Me.XrLabel367.Name = "XrLabel367"
        Me.XrLabel367.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel367.SizeF = New System.Drawing.SizeF(143.3684!, 16.0!)
        Me.XrLabel367.StylePriority.UseBackColor = False
        Me.XrLabel367.StylePriority.UseBorders = False
        Me.XrLabel367.StylePriority.UseFont = False
        Me.XrLabel367.StylePriority.UseTextAlignment = False
        Me.XrLabel367.Text = "PRISUTNOST OPREME VOZILA"
        Me.XrLabel367.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel366
        '
        Me.XrLabel366.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel366.CanGrow = False
        Me.XrLabel366.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel366.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 608.0278!)
        Me.XrLabel366.Name = "XrLabel366"
        Me.XrLabel366.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel366.SizeF = New System.Drawing.SizeF(117.3684!, 14.0!)
        Me.XrLabel366.StylePriority.UseBorders = False
        Me.XrLabel366.StylePriority.UseFont = False
        Me.XrLabel366.StylePriority.UseTextAlignment = False
        Me.XrLabel366.Text = "nema oštećenja"
        Me.XrLabel366.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel365
        '
        Me.XrLabel365.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel365.BorderWidth = 1.0!
        Me.XrLabel365.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel365.LocationFloat = New DevExpress.Utils.PointFloat(12.00003!, 608.0278!)
        Me.XrLabel365.Multiline = True
        Me.XrLabel365.Name = "XrLabel365"
        Me.XrLabel365.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel365.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel365.StylePriority.UseBorders = False
        Me.XrLabel365.StylePriority.UseBorderWidth = False
        Me.XrLabel365.StylePriority.UseFont = False
        Me.XrLabel365.StylePriority.UseTextAlignment = False
        Me.XrLabel365.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel365.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel364
        '
        Me.XrLabel364.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel364.CanGrow = False
        Me.XrLabel364.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel364.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 592.0278!)
        Me.XrLabel364.Name = "XrLabel364"
        Me.XrLabel364.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel364.SizeF = New System.Drawing.SizeF(143.3684!, 16.0!)
        Me.XrLabel364.StylePriority.UseBorders = False
        Me.XrLabel364.StylePriority.UseFont = False
        Me.XrLabel364.StylePriority.UseTextAlignment = False
        Me.XrLabel364.Text = "Legenda: X ulubljneo/0 izgrebano"
        Me.XrLabel364.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.Image = CType(resources.GetObject("XrPictureBox3.Image"), System.Drawing.Image)
        Me.XrPictureBox3.LocationFloat = New DevExpress.Utils.PointFloat(9.999967!, 622.0278!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(128.0!, 75.11066!)
        Me.XrPictureBox3.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(7.999992!, 494.0!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(130.0!, 98.02792!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel332
        '
        Me.XrLabel332.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel332.CanGrow = False
        Me.XrLabel332.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel332.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 1040.0!)
        Me.XrLabel332.Name = "XrLabel332"
        Me.XrLabel332.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel332.SizeF = New System.Drawing.SizeF(128.5627!, 14.00012!)
        Me.XrLabel332.StylePriority.UseBorders = False
        Me.XrLabel332.StylePriority.UseFont = False
        Me.XrLabel332.StylePriority.UseTextAlignment = False
        Me.XrLabel332.Text = "Kočione obloge"
        Me.XrLabel332.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel333
        '
        Me.XrLabel333.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel333.CanGrow = False
        Me.XrLabel333.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel333.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 1024.0!)
        Me.XrLabel333.Name = "XrLabel333"
        Me.XrLabel333.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel333.SizeF = New System.Drawing.SizeF(128.5627!, 14.0!)
        Me.XrLabel333.StylePriority.UseBorders = False
        Me.XrLabel333.StylePriority.UseFont = False
        Me.XrLabel333.StylePriority.UseTextAlignment = False
        Me.XrLabel333.Text = "Brtvljenje motora/mjenjača"
        Me.XrLabel333.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel334
        '
        Me.XrLabel334.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel334.CanGrow = False
        Me.XrLabel334.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel334.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 1008.0!)
        Me.XrLabel334.Name = "XrLabel334"
        Me.XrLabel334.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel334.SizeF = New System.Drawing.SizeF(128.5627!, 14.0!)
        Me.XrLabel334.StylePriority.UseBorders = False
        Me.XrLabel334.StylePriority.UseFont = False
        Me.XrLabel334.StylePriority.UseTextAlignment = False
        Me.XrLabel334.Text = "Tekućina za pranje stakla"
        Me.XrLabel334.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel335
        '
        Me.XrLabel335.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel335.CanGrow = False
        Me.XrLabel335.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel335.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 992.0002!)
        Me.XrLabel335.Name = "XrLabel335"
        Me.XrLabel335.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel335.SizeF = New System.Drawing.SizeF(128.5627!, 14.00006!)
        Me.XrLabel335.StylePriority.UseBorders = False
        Me.XrLabel335.StylePriority.UseFont = False
        Me.XrLabel335.StylePriority.UseTextAlignment = False
        Me.XrLabel335.Text = "Tekućina za hlađenje"
        Me.XrLabel335.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel336
        '
        Me.XrLabel336.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel336.CanGrow = False
        Me.XrLabel336.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel336.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 976.0001!)
        Me.XrLabel336.Name = "XrLabel336"
        Me.XrLabel336.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel336.SizeF = New System.Drawing.SizeF(128.5627!, 14.0!)
        Me.XrLabel336.StylePriority.UseBorders = False
        Me.XrLabel336.StylePriority.UseFont = False
        Me.XrLabel336.StylePriority.UseTextAlignment = False
        Me.XrLabel336.Text = "Tekućina za servo volan"
        Me.XrLabel336.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel337
        '
        Me.XrLabel337.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel337.CanGrow = False
        Me.XrLabel337.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel337.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 960.0002!)
        Me.XrLabel337.Name = "XrLabel337"
        Me.XrLabel337.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel337.SizeF = New System.Drawing.SizeF(128.5627!, 14.00006!)
        Me.XrLabel337.StylePriority.UseBorders = False
        Me.XrLabel337.StylePriority.UseFont = False
        Me.XrLabel337.StylePriority.UseTextAlignment = False
        Me.XrLabel337.Text = "Motorno ulje"
        Me.XrLabel337.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel338
        '
        Me.XrLabel338.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel338.CanGrow = False
        Me.XrLabel338.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel338.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 944.0002!)
        Me.XrLabel338.Name = "XrLabel338"
        Me.XrLabel338.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel338.SizeF = New System.Drawing.SizeF(128.5627!, 14.0!)
        Me.XrLabel338.StylePriority.UseBorders = False
        Me.XrLabel338.StylePriority.UseFont = False
        Me.XrLabel338.StylePriority.UseTextAlignment = False
        Me.XrLabel338.Text = "PROVJERITI NIVO TEKUĆINE"
        Me.XrLabel338.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel339
        '
        Me.XrLabel339.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel339.BorderWidth = 1.0!
        Me.XrLabel339.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel339.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 976.0001!)
        Me.XrLabel339.Multiline = True
        Me.XrLabel339.Name = "XrLabel339"
        Me.XrLabel339.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel339.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel339.StylePriority.UseBorders = False
        Me.XrLabel339.StylePriority.UseBorderWidth = False
        Me.XrLabel339.StylePriority.UseFont = False
        Me.XrLabel339.StylePriority.UseTextAlignment = False
        Me.XrLabel339.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel339.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel340
        '
        Me.XrLabel340.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel340.BorderWidth = 1.0!
        Me.XrLabel340.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel340.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 992.0002!)
        Me.XrLabel340.Multiline = True
        Me.XrLabel340.Name = "XrLabel340"
        Me.XrLabel340.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel340.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel340.StylePriority.UseBorders = False
        Me.XrLabel340.StylePriority.UseBorderWidth = False
        Me.XrLabel340.StylePriority.UseFont = False
        Me.XrLabel340.StylePriority.UseTextAlignment = False
        Me.XrLabel340.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel340.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel341
        '
        Me.XrLabel341.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel341.BorderWidth = 1.0!
        Me.XrLabel341.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel341.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 1040.0!)
        Me.XrLabel341.Multiline = True
        Me.XrLabel341.Name = "XrLabel341"
        Me.XrLabel341.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel341.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel341.StylePriority.UseBorders = False
        Me.XrLabel341.StylePriority.UseBorderWidth = False
        Me.XrLabel341.StylePriority.UseFont = False
        Me.XrLabel341.StylePriority.UseTextAlignment = False
        Me.XrLabel341.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel341.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel342
        '
        Me.XrLabel342.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel342.BorderWidth = 1.0!
        Me.XrLabel342.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel342.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 1024.0!)
        Me.XrLabel342.Multiline = True
        Me.XrLabel342.Name = "XrLabel342"
        Me.XrLabel342.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel342.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel342.StylePriority.UseBorders = False
        Me.XrLabel342.StylePriority.UseBorderWidth = False
        Me.XrLabel342.StylePriority.UseFont = False
        Me.XrLabel342.StylePriority.UseTextAlignment = False
        Me.XrLabel342.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel342.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel343
        '
        Me.XrLabel343.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel343.BorderWidth = 1.0!
        Me.XrLabel343.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel343.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 1008.0!)
        Me.XrLabel343.Multiline = True
        Me.XrLabel343.Name = "XrLabel343"
        Me.XrLabel343.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel343.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel343.StylePriority.UseBorders = False
        Me.XrLabel343.StylePriority.UseBorderWidth = False
        Me.XrLabel343.StylePriority.UseFont = False
        Me.XrLabel343.StylePriority.UseTextAlignment = False
        Me.XrLabel343.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel343.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel344
        '
        Me.XrLabel344.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel344.BorderWidth = 1.0!
        Me.XrLabel344.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel344.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 944.0002!)
        Me.XrLabel344.Multiline = True
        Me.XrLabel344.Name = "XrLabel344"
        Me.XrLabel344.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel344.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel344.StylePriority.UseBorders = False
        Me.XrLabel344.StylePriority.UseBorderWidth = False
        Me.XrLabel344.StylePriority.UseFont = False
        Me.XrLabel344.StylePriority.UseTextAlignment = False
        Me.XrLabel344.Text = "S"
        Me.XrLabel344.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel345
        '
        Me.XrLabel345.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel345.BorderWidth = 1.0!
        Me.XrLabel345.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel345.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 960.0002!)
        Me.XrLabel345.Multiline = True
        Me.XrLabel345.Name = "XrLabel345"
        Me.XrLabel345.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel345.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel345.StylePriority.UseBorders = False
        Me.XrLabel345.StylePriority.UseBorderWidth = False
        Me.XrLabel345.StylePriority.UseFont = False
        Me.XrLabel345.StylePriority.UseTextAlignment = False
        Me.XrLabel345.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel345.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel346
        '
        Me.XrLabel346.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel346.BorderWidth = 1.0!
        Me.XrLabel346.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel346.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 960.0002!)
        Me.XrLabel346.Multiline = True
        Me.XrLabel346.Name = "XrLabel346"
        Me.XrLabel346.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel346.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
    End Sub
End Class
