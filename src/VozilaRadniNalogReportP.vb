Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'XrLabel529
        '
        Me.XrLabel529.StylePriority.UseBackColor = False
        Me.XrLabel529.StylePriority.UseBorders = False
        Me.XrLabel529.StylePriority.UseFont = False
        Me.XrLabel529.StylePriority.UseTextAlignment = False
        Me.XrLabel529.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel530
        '
        Me.XrLabel530.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel530.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel530.CanGrow = False
        Me.XrLabel530.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel530.LocationFloat = New DevExpress.Utils.PointFloat(643.1089!, 1422.919!)
        Me.XrLabel530.Name = "XrLabel530"
        Me.XrLabel530.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel530.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel530.StylePriority.UseBackColor = False
        Me.XrLabel530.StylePriority.UseBorders = False
        Me.XrLabel530.StylePriority.UseFont = False
        Me.XrLabel530.StylePriority.UseTextAlignment = False
        Me.XrLabel530.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel531
        '
        Me.XrLabel531.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel531.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel531.CanGrow = False
        Me.XrLabel531.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel531.LocationFloat = New DevExpress.Utils.PointFloat(590.2416!, 1422.919!)
        Me.XrLabel531.Name = "XrLabel531"
        Me.XrLabel531.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel531.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel531.StylePriority.UseBackColor = False
        Me.XrLabel531.StylePriority.UseBorders = False
        Me.XrLabel531.StylePriority.UseFont = False
        Me.XrLabel531.StylePriority.UseTextAlignment = False
        Me.XrLabel531.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel532
        '
        Me.XrLabel532.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel532.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel532.CanGrow = False
        Me.XrLabel532.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel532.LocationFloat = New DevExpress.Utils.PointFloat(537.374!, 1422.919!)
        Me.XrLabel532.Name = "XrLabel532"
        Me.XrLabel532.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel532.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel532.StylePriority.UseBackColor = False
        Me.XrLabel532.StylePriority.UseBorders = False
        Me.XrLabel532.StylePriority.UseFont = False
        Me.XrLabel532.StylePriority.UseTextAlignment = False
        Me.XrLabel532.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel533
        '
        Me.XrLabel533.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel533.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel533.CanGrow = False
        Me.XrLabel533.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel533.LocationFloat = New DevExpress.Utils.PointFloat(484.5066!, 1422.919!)
        Me.XrLabel533.Name = "XrLabel533"
        Me.XrLabel533.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel533.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel533.StylePriority.UseBackColor = False
        Me.XrLabel533.StylePriority.UseBorders = False
        Me.XrLabel533.StylePriority.UseFont = False
        Me.XrLabel533.StylePriority.UseTextAlignment = False
        Me.XrLabel533.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's18Naziv
        '
        Me.s18Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s18Naziv.BorderColor = System.Drawing.Color.Black
        Me.s18Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s18Naziv.CanGrow = False
        Me.s18Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s18Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.812!, 1422.919!)
        Me.s18Naziv.Name = "s18Naziv"
        Me.s18Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s18Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s18Naziv.StylePriority.UseBackColor = False
        Me.s18Naziv.StylePriority.UseBorderColor = False
        Me.s18Naziv.StylePriority.UseBorders = False
        Me.s18Naziv.StylePriority.UseFont = False
        Me.s18Naziv.StylePriority.UseTextAlignment = False
        Me.s18Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's18Sifra
        '
        Me.s18Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s18Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s18Sifra.CanGrow = False
        Me.s18Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s18Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99999!, 1422.919!)
        Me.s18Sifra.Name = "s18Sifra"
        Me.s18Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s18Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s18Sifra.StylePriority.UseBackColor = False
        Me.s18Sifra.StylePriority.UseBorders = False
        Me.s18Sifra.StylePriority.UseFont = False
        Me.s18Sifra.StylePriority.UseTextAlignment = False
        Me.s18Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's18Kol
        '
        Me.s18Kol.BackColor = System.Drawing.Color.LightGray
        Me.s18Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s18Kol.CanGrow = False
        Me.s18Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s18Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1422.919!)
        Me.s18Kol.Name = "s18Kol"
        Me.s18Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s18Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s18Kol.StylePriority.UseBackColor = False
        Me.s18Kol.StylePriority.UseBorders = False
        Me.s18Kol.StylePriority.UseFont = False
        Me.s18Kol.StylePriority.UseTextAlignment = False
        Me.s18Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's20Kol
        '
        Me.s20Kol.BackColor = System.Drawing.Color.LightGray
        Me.s20Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.s20Kol.CanGrow = False
        Me.s20Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s20Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1458.272!)
        Me.s20Kol.Name = "s20Kol"
        Me.s20Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s20Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s20Kol.StylePriority.UseBackColor = False
        Me.s20Kol.StylePriority.UseBorders = False
        Me.s20Kol.StylePriority.UseFont = False
        Me.s20Kol.StylePriority.UseTextAlignment = False
        Me.s20Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's20Sifra
        '
        Me.s20Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s20Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.s20Sifra.CanGrow = False
        Me.s20Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s20Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99997!, 1458.272!)
        Me.s20Sifra.Name = "s20Sifra"
        Me.s20Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s20Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s20Sifra.StylePriority.UseBackColor = False
        Me.s20Sifra.StylePriority.UseBorders = False
        Me.s20Sifra.StylePriority.UseFont = False
        Me.s20Sifra.StylePriority.UseTextAlignment = False
        Me.s20Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's20Naziv
        '
        Me.s20Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s20Naziv.BorderColor = System.Drawing.Color.Black
        Me.s20Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.s20Naziv.CanGrow = False
        Me.s20Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s20Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.812!, 1458.272!)
        Me.s20Naziv.Name = "s20Naziv"
        Me.s20Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s20Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s20Naziv.StylePriority.UseBackColor = False
        Me.s20Naziv.StylePriority.UseBorderColor = False
        Me.s20Naziv.StylePriority.UseBorders = False
        Me.s20Naziv.StylePriority.UseFont = False
        Me.s20Naziv.StylePriority.UseTextAlignment = False
        Me.s20Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel540
        '
        Me.XrLabel540.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel540.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel540.CanGrow = False
        Me.XrLabel540.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel540.LocationFloat = New DevExpress.Utils.PointFloat(484.5066!, 1458.272!)
        Me.XrLabel540.Name = "XrLabel540"
        Me.XrLabel540.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel540.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel540.StylePriority.UseBackColor = False
        Me.XrLabel540.StylePriority.UseBorders = False
        Me.XrLabel540.StylePriority.UseFont = False
        Me.XrLabel540.StylePriority.UseTextAlignment = False
        Me.XrLabel540.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel541
        '
        Me.XrLabel541.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel541.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel541.CanGrow = False
        Me.XrLabel541.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel541.LocationFloat = New DevExpress.Utils.PointFloat(537.374!, 1458.272!)
        Me.XrLabel541.Name = "XrLabel541"
        Me.XrLabel541.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel541.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel541.StylePriority.UseBackColor = False
        Me.XrLabel541.StylePriority.UseBorders = False
        Me.XrLabel541.StylePriority.UseFont = False
        Me.XrLabel541.StylePriority.UseTextAlignment = False
        Me.XrLabel541.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel542
        '
        Me.XrLabel542.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel542.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel542.CanGrow = False
        Me.XrLabel542.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel542.LocationFloat = New DevExpress.Utils.PointFloat(590.2416!, 1458.272!)
        Me.XrLabel542.Name = "XrLabel542"
        Me.XrLabel542.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel542.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel542.StylePriority.UseBackColor = False
        Me.XrLabel542.StylePriority.UseBorders = False
        Me.XrLabel542.StylePriority.UseFont = False
        Me.XrLabel542.StylePriority.UseTextAlignment = False
        Me.XrLabel542.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel543
        '
        Me.XrLabel543.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel543.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel543.CanGrow = False
        Me.XrLabel543.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel543.LocationFloat = New DevExpress.Utils.PointFloat(643.1089!, 1458.272!)
        Me.XrLabel543.Name = "XrLabel543"
        Me.XrLabel543.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel543.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel543.StylePriority.UseBackColor = False
        Me.XrLabel543.StylePriority.UseBorders = False
        Me.XrLabel543.StylePriority.UseFont = False
        Me.XrLabel543.StylePriority.UseTextAlignment = False
        Me.XrLabel543.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel544
        '
        Me.XrLabel544.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel544.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel544.CanGrow = False
        Me.XrLabel544.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel544.LocationFloat = New DevExpress.Utils.PointFloat(700.1746!, 1458.272!)
        Me.XrLabel544.Name = "XrLabel544"
        Me.XrLabel544.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel544.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel544.StylePriority.UseBackColor = False
        Me.XrLabel544.StylePriority.UseBorders = False
        Me.XrLabel544.StylePriority.UseFont = False
        Me.XrLabel544.StylePriority.UseTextAlignment = False
        Me.XrLabel544.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel545
        '
        Me.XrLabel545.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel545.CanGrow = False
        Me.XrLabel545.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel545.LocationFloat = New DevExpress.Utils.PointFloat(700.1746!, 1440.595!)
        Me.XrLabel545.Name = "XrLabel545"
        Me.XrLabel545.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel545.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel545.StylePriority.UseBorders = False
        Me.XrLabel545.StylePriority.UseFont = False
        Me.XrLabel545.StylePriority.UseTextAlignment = False
        Me.XrLabel545.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel546
        '
        Me.XrLabel546.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel546.CanGrow = False
        Me.XrLabel546.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel546.LocationFloat = New DevExpress.Utils.PointFloat(643.1089!, 1440.595!)
        Me.XrLabel546.Name = "XrLabel546"
        Me.XrLabel546.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel546.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel546.StylePriority.UseBorders = False
        Me.XrLabel546.StylePriority.UseFont = False
        Me.XrLabel546.StylePriority.UseTextAlignment = False
        Me.XrLabel546.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel547
        '
        Me.XrLabel547.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel547.CanGrow = False
        Me.XrLabel547.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel547.LocationFloat = New DevExpress.Utils.PointFloat(590.2416!, 1440.595!)
        Me.XrLabel547.Name = "XrLabel547"
        Me.XrLabel547.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel547.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel547.StylePriority.UseBorders = False
        Me.XrLabel547.StylePriority.UseFont = False
        Me.XrLabel547.StylePriority.UseTextAlignment = False
        Me.XrLabel547.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel548
        '
        Me.XrLabel548.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel548.CanGrow = False
        Me.XrLabel548.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel548.LocationFloat = New DevExpress.Utils.PointFloat(537.374!, 1440.595!)
        Me.XrLabel548.Name = "XrLabel548"
        Me.XrLabel548.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel548.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel548.StylePriority.UseBorders = False
        Me.XrLabel548.StylePriority.UseFont = False
        Me.XrLabel548.StylePriority.UseTextAlignment = False
        Me.XrLabel548.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel549
        '
        Me.XrLabel549.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel549.CanGrow = False
        Me.XrLabel549.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel549.LocationFloat = New DevExpress.Utils.PointFloat(484.5066!, 1440.595!)
        Me.XrLabel549.Name = "XrLabel549"
        Me.XrLabel549.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel549.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel549.StylePriority.UseBorders = False
        Me.XrLabel549.StylePriority.UseFont = False
        Me.XrLabel549.StylePriority.UseTextAlignment = False
        Me.XrLabel549.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's19Naziv
        '
        Me.s19Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s19Naziv.CanGrow = False
        Me.s19Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s19Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.812!, 1440.595!)
        Me.s19Naziv.Name = "s19Naziv"
        Me.s19Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s19Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s19Naziv.StylePriority.UseBorders = False
        Me.s19Naziv.StylePriority.UseFont = False
        Me.s19Naziv.StylePriority.UseTextAlignment = False
        Me.s19Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's19Sifra
        '
        Me.s19Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s19Sifra.CanGrow = False
        Me.s19Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s19Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99997!, 1440.595!)
        Me.s19Sifra.Name = "s19Sifra"
        Me.s19Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s19Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s19Sifra.StylePriority.UseBorders = False
        Me.s19Sifra.StylePriority.UseFont = False
        Me.s19Sifra.StylePriority.UseTextAlignment = False
        Me.s19Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's19Kol
        '
        Me.s19Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s19Kol.CanGrow = False
        Me.s19Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s19Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1440.595!)
        Me.s19Kol.Name = "s19Kol"
        Me.s19Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s19Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s19Kol.StylePriority.UseBorders = False
        Me.s19Kol.StylePriority.UseFont = False
        Me.s19Kol.StylePriority.UseTextAlignment = False
        Me.s19Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's9Kol
        '
        Me.s9Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s9Kol.CanGrow = False
        Me.s9Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s9Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1263.829!)
        Me.s9Kol.Name = "s9Kol"
        Me.s9Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s9Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s9Kol.StylePriority.UseBorders = False
        Me.s9Kol.StylePriority.UseFont = False
        Me.s9Kol.StylePriority.UseTextAlignment = False
        Me.s9Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's9Sifra
        '
        Me.s9Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s9Sifra.CanGrow = False
        Me.s9Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s9Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99989!, 1263.829!)
        Me.s9Sifra.Name = "s9Sifra"
        Me.s9Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s9Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s9Sifra.StylePriority.UseBorders = False
        Me.s9Sifra.StylePriority.UseFont = False
        Me.s9Sifra.StylePriority.UseTextAlignment = False
        Me.s9Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's9Naziv
        '
        Me.s9Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s9Naziv.CanGrow = False
        Me.s9Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s9Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1263.829!)
        Me.s9Naziv.Name = "s9Naziv"
        Me.s9Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s9Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s9Naziv.StylePriority.UseBorders = False
        Me.s9Naziv.StylePriority.UseFont = False
        Me.s9Naziv.StylePriority.UseTextAlignment = False
        Me.s9Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel460
        '
        Me.XrLabel460.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel460.CanGrow = False
        Me.XrLabel460.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel460.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1263.829!)
        Me.XrLabel460.Name = "XrLabel460"
        Me.XrLabel460.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel460.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel460.StylePriority.UseBorders = False
        Me.XrLabel460.StylePriority.UseFont = False
        Me.XrLabel460.StylePriority.UseTextAlignment = False
        Me.XrLabel460.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel461
        '
        Me.XrLabel461.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel461.CanGrow = False
        Me.XrLabel461.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel461.LocationFloat = New DevExpress.Utils.PointFloat(537.374!, 1263.829!)
        Me.XrLabel461.Name = "XrLabel461"
        Me.XrLabel461.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel461.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel461.StylePriority.UseBorders = False
        Me.XrLabel461.StylePriority.UseFont = False
        Me.XrLabel461.StylePriority.UseTextAlignment = False
        Me.XrLabel461.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel462
        '
        Me.XrLabel462.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel462.CanGrow = False
        Me.XrLabel462.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel462.LocationFloat = New DevExpress.Utils.PointFloat(590.2416!, 1263.829!)
        Me.XrLabel462.Name = "XrLabel462"
        Me.XrLabel462.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel462.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel462.StylePriority.UseBorders = False
        Me.XrLabel462.StylePriority.UseFont = False
        Me.XrLabel462.StylePriority.UseTextAlignment = False
        Me.XrLabel462.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel463
        '
        Me.XrLabel463.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel463.CanGrow = False
        Me.XrLabel463.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel463.LocationFloat = New DevExpress.Utils.PointFloat(643.109!, 1263.829!)
        Me.XrLabel463.Name = "XrLabel463"
        Me.XrLabel463.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel463.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel463.StylePriority.UseBorders = False
        Me.XrLabel463.StylePriority.UseFont = False
        Me.XrLabel463.StylePriority.UseTextAlignment = False
        Me.XrLabel463.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel464
        '
        Me.XrLabel464.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel464.CanGrow = False
        Me.XrLabel464.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel464.LocationFloat = New DevExpress.Utils.PointFloat(700.1749!, 1263.829!)
        Me.XrLabel464.Name = "XrLabel464"
        Me.XrLabel464.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel464.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel464.StylePriority.UseBorders = False
        Me.XrLabel464.StylePriority.UseFont = False
        Me.XrLabel464.StylePriority.UseTextAlignment = False
        Me.XrLabel464.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel465
        '
        Me.XrLabel465.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel465.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel465.CanGrow = False
        Me.XrLabel465.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel465.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1281.506!)
        Me.XrLabel465.Name = "XrLabel465"
        Me.XrLabel465.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel465.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel465.StylePriority.UseBackColor = False
        Me.XrLabel465.StylePriority.UseBorders = False
        Me.XrLabel465.StylePriority.UseFont = False
        Me.XrLabel465.StylePriority.UseTextAlignment = False
        Me.XrLabel465.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel466
        '
        Me.XrLabel466.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel466.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel466.CanGrow = False
        Me.XrLabel466.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel466.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1281.506!)
        Me.XrLabel466.Name = "XrLabel466"
        Me.XrLabel466.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel466.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel466.StylePriority.UseBackColor = False
        Me.XrLabel466.StylePriority.UseBorders = False
        Me.XrLabel466.StylePriority.UseFont = False
        Me.XrLabel466.StylePriority.UseTextAlignment = False
        Me.XrLabel466.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel467
        '
        Me.XrLabel467.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel467.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel467.CanGrow = False
        Me.XrLabel467.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel467.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1281.506!)
        Me.XrLabel467.Name = "XrLabel467"
        Me.XrLabel467.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel467.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel467.StylePriority.UseBackColor = False
        Me.XrLabel467.StylePriority.UseBorders = False
        Me.XrLabel467.StylePriority.UseFont = False
        Me.XrLabel467.StylePriority.UseTextAlignment = False
        Me.XrLabel467.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel468
        '
        Me.XrLabel468.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel468.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel468.CanGrow = False
        Me.XrLabel468.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel468.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1281.506!)
        Me.XrLabel468.Name = "XrLabel468"
        Me.XrLabel468.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel468.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel468.StylePriority.UseBackColor = False
        Me.XrLabel468.StylePriority.UseBorders = False
        Me.XrLabel468.StylePriority.UseFont = False
        Me.XrLabel468.StylePriority.UseTextAlignment = False
        Me.XrLabel468.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel469
        '
        Me.XrLabel469.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel469.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel469.CanGrow = False
        Me.XrLabel469.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel469.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1281.506!)
        Me.XrLabel469.Name = "XrLabel469"
        Me.XrLabel469.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel469.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel469.StylePriority.UseBackColor = False
        Me.XrLabel469.StylePriority.UseBorders = False
        Me.XrLabel469.StylePriority.UseFont = False
        Me.XrLabel469.StylePriority.UseTextAlignment = False
        Me.XrLabel469.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's10Naziv
        '
        Me.s10Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s10Naziv.BorderColor = System.Drawing.Color.Black
        Me.s10Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s10Naziv.CanGrow = False
        Me.s10Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s10Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1281.506!)
        Me.s10Naziv.Name = "s10Naziv"
        Me.s10Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s10Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s10Naziv.StylePriority.UseBackColor = False
        Me.s10Naziv.StylePriority.UseBorderColor = False
        Me.s10Naziv.StylePriority.UseBorders = False
        Me.s10Naziv.StylePriority.UseFont = False
        Me.s10Naziv.StylePriority.UseTextAlignment = False
        Me.s10Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's10Sifra
        '
        Me.s10Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s10Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s10Sifra.CanGrow = False
        Me.s10Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s10Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99989!, 1281.506!)
        Me.s10Sifra.Name = "s10Sifra"
        Me.s10Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s10Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s10Sifra.StylePriority.UseBackColor = False
        Me.s10Sifra.StylePriority.UseBorders = False
        Me.s10Sifra.StylePriority.UseFont = False
        Me.s10Sifra.StylePriority.UseTextAlignment = False
        Me.s10Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's10Kol
        '
        Me.s10Kol.BackColor = System.Drawing.Color.LightGray
        Me.s10Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s10Kol.CanGrow = False
        Me.s10Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s10Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1281.506!)
        Me.s10Kol.Name = "s10Kol"
        Me.s10Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s10Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s10Kol.StylePriority.UseBackColor = False
        Me.s10Kol.StylePriority.UseBorders = False
        Me.s10Kol.StylePriority.UseFont = False
        Me.s10Kol.StylePriority.UseTextAlignment = False
        Me.s10Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's12Kol
        '
        Me.s12Kol.BackColor = System.Drawing.Color.LightGray
        Me.s12Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s12Kol.CanGrow = False
        Me.s12Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s12Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1316.859!)
        Me.s12Kol.Name = "s12Kol"
        Me.s12Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s12Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s12Kol.StylePriority.UseBackColor = False
        Me.s12Kol.StylePriority.UseBorders = False
        Me.s12Kol.StylePriority.UseFont = False
        Me.s12Kol.StylePriority.UseTextAlignment = False
        Me.s12Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's12Sifra
        '
        Me.s12Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s12Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s12Sifra.CanGrow = False
        Me.s12Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s12Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99986!, 1316.859!)
        Me.s12Sifra.Name = "s12Sifra"
        Me.s12Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s12Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s12Sifra.StylePriority.UseBackColor = False
        Me.s12Sifra.StylePriority.UseBorders = False
        Me.s12Sifra.StylePriority.UseFont = False
        Me.s12Sifra.StylePriority.UseTextAlignment = False
        Me.s12Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's12Naziv
        '
        Me.s12Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s12Naziv.BorderColor = System.Drawing.Color.Black
        Me.s12Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s12Naziv.CanGrow = False
        Me.s12Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s12Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1316.859!)
        Me.s12Naziv.Name = "s12Naziv"
        Me.s12Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s12Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s12Naziv.StylePriority.UseBackColor = False
        Me.s12Naziv.StylePriority.UseBorderColor = False
        Me.s12Naziv.StylePriority.UseBorders = False
        Me.s12Naziv.StylePriority.UseFont = False
        Me.s12Naziv.StylePriority.UseTextAlignment = False
        Me.s12Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel476
        '
        Me.XrLabel476.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel476.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel476.CanGrow = False
        Me.XrLabel476.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel476.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1316.859!)
        Me.XrLabel476.Name = "XrLabel476"
        Me.XrLabel476.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel476.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel476.StylePriority.UseBackColor = False
        Me.XrLabel476.StylePriority.UseBorders = False
        Me.XrLabel476.StylePriority.UseFont = False
        Me.XrLabel476.StylePriority.UseTextAlignment = False
        Me.XrLabel476.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel477
        '
        Me.XrLabel477.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel477.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel477.CanGrow = False
        Me.XrLabel477.Font = New System.Drawing.Font("Tahoma", 6.0!)
    End Sub

End Class
