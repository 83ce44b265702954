Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'XrLabel477
        '
        Me.XrLabel477.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1316.859!)
        Me.XrLabel477.Name = "XrLabel477"
        Me.XrLabel477.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel477.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel477.StylePriority.UseBackColor = False
        Me.XrLabel477.StylePriority.UseBorders = False
        Me.XrLabel477.StylePriority.UseFont = False
        Me.XrLabel477.StylePriority.UseTextAlignment = False
        Me.XrLabel477.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel478
        '
        Me.XrLabel478.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel478.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel478.CanGrow = False
        Me.XrLabel478.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel478.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1316.859!)
        Me.XrLabel478.Name = "XrLabel478"
        Me.XrLabel478.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel478.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel478.StylePriority.UseBackColor = False
        Me.XrLabel478.StylePriority.UseBorders = False
        Me.XrLabel478.StylePriority.UseFont = False
        Me.XrLabel478.StylePriority.UseTextAlignment = False
        Me.XrLabel478.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel479
        '
        Me.XrLabel479.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel479.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel479.CanGrow = False
        Me.XrLabel479.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel479.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1316.859!)
        Me.XrLabel479.Name = "XrLabel479"
        Me.XrLabel479.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel479.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel479.StylePriority.UseBackColor = False
        Me.XrLabel479.StylePriority.UseBorders = False
        Me.XrLabel479.StylePriority.UseFont = False
        Me.XrLabel479.StylePriority.UseTextAlignment = False
        Me.XrLabel479.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel480
        '
        Me.XrLabel480.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel480.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel480.CanGrow = False
        Me.XrLabel480.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel480.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1316.859!)
        Me.XrLabel480.Name = "XrLabel480"
        Me.XrLabel480.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel480.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel480.StylePriority.UseBackColor = False
        Me.XrLabel480.StylePriority.UseBorders = False
        Me.XrLabel480.StylePriority.UseFont = False
        Me.XrLabel480.StylePriority.UseTextAlignment = False
        Me.XrLabel480.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel481
        '
        Me.XrLabel481.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel481.CanGrow = False
        Me.XrLabel481.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel481.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1299.182!)
        Me.XrLabel481.Name = "XrLabel481"
        Me.XrLabel481.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel481.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel481.StylePriority.UseBorders = False
        Me.XrLabel481.StylePriority.UseFont = False
        Me.XrLabel481.StylePriority.UseTextAlignment = False
        Me.XrLabel481.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel482
        '
        Me.XrLabel482.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel482.CanGrow = False
        Me.XrLabel482.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel482.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1299.182!)
        Me.XrLabel482.Name = "XrLabel482"
        Me.XrLabel482.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel482.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel482.StylePriority.UseBorders = False
        Me.XrLabel482.StylePriority.UseFont = False
        Me.XrLabel482.StylePriority.UseTextAlignment = False
        Me.XrLabel482.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel483
        '
        Me.XrLabel483.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel483.CanGrow = False
        Me.XrLabel483.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel483.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1299.182!)
        Me.XrLabel483.Name = "XrLabel483"
        Me.XrLabel483.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel483.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel483.StylePriority.UseBorders = False
        Me.XrLabel483.StylePriority.UseFont = False
        Me.XrLabel483.StylePriority.UseTextAlignment = False
        Me.XrLabel483.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel484
        '
        Me.XrLabel484.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel484.CanGrow = False
        Me.XrLabel484.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel484.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1299.182!)
        Me.XrLabel484.Name = "XrLabel484"
        Me.XrLabel484.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel484.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel484.StylePriority.UseBorders = False
        Me.XrLabel484.StylePriority.UseFont = False
        Me.XrLabel484.StylePriority.UseTextAlignment = False
        Me.XrLabel484.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel485
        '
        Me.XrLabel485.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel485.CanGrow = False
        Me.XrLabel485.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel485.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1299.182!)
        Me.XrLabel485.Name = "XrLabel485"
        Me.XrLabel485.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel485.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel485.StylePriority.UseBorders = False
        Me.XrLabel485.StylePriority.UseFont = False
        Me.XrLabel485.StylePriority.UseTextAlignment = False
        Me.XrLabel485.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's11Naziv
        '
        Me.s11Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s11Naziv.CanGrow = False
        Me.s11Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s11Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1299.182!)
        Me.s11Naziv.Name = "s11Naziv"
        Me.s11Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s11Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s11Naziv.StylePriority.UseBorders = False
        Me.s11Naziv.StylePriority.UseFont = False
        Me.s11Naziv.StylePriority.UseTextAlignment = False
        Me.s11Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's11Sifra
        '
        Me.s11Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s11Sifra.CanGrow = False
        Me.s11Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s11Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99986!, 1299.182!)
        Me.s11Sifra.Name = "s11Sifra"
        Me.s11Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s11Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s11Sifra.StylePriority.UseBorders = False
        Me.s11Sifra.StylePriority.UseFont = False
        Me.s11Sifra.StylePriority.UseTextAlignment = False
        Me.s11Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's11Kol
        '
        Me.s11Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s11Kol.CanGrow = False
        Me.s11Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s11Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1299.182!)
        Me.s11Kol.Name = "s11Kol"
        Me.s11Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s11Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s11Kol.StylePriority.UseBorders = False
        Me.s11Kol.StylePriority.UseFont = False
        Me.s11Kol.StylePriority.UseTextAlignment = False
        Me.s11Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's15Kol
        '
        Me.s15Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s15Kol.CanGrow = False
        Me.s15Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s15Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1369.889!)
        Me.s15Kol.Name = "s15Kol"
        Me.s15Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s15Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s15Kol.StylePriority.UseBorders = False
        Me.s15Kol.StylePriority.UseFont = False
        Me.s15Kol.StylePriority.UseTextAlignment = False
        Me.s15Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's15Sifra
        '
        Me.s15Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s15Sifra.CanGrow = False
        Me.s15Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s15Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99986!, 1369.889!)
        Me.s15Sifra.Name = "s15Sifra"
        Me.s15Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s15Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s15Sifra.StylePriority.UseBorders = False
        Me.s15Sifra.StylePriority.UseFont = False
        Me.s15Sifra.StylePriority.UseTextAlignment = False
        Me.s15Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's15Naziv
        '
        Me.s15Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s15Naziv.CanGrow = False
        Me.s15Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s15Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1369.889!)
        Me.s15Naziv.Name = "s15Naziv"
        Me.s15Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s15Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s15Naziv.StylePriority.UseBorders = False
        Me.s15Naziv.StylePriority.UseFont = False
        Me.s15Naziv.StylePriority.UseTextAlignment = False
        Me.s15Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel492
        '
        Me.XrLabel492.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel492.CanGrow = False
        Me.XrLabel492.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel492.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1369.889!)
        Me.XrLabel492.Name = "XrLabel492"
        Me.XrLabel492.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel492.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel492.StylePriority.UseBorders = False
        Me.XrLabel492.StylePriority.UseFont = False
        Me.XrLabel492.StylePriority.UseTextAlignment = False
        Me.XrLabel492.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel493
        '
        Me.XrLabel493.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel493.CanGrow = False
        Me.XrLabel493.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel493.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1369.889!)
        Me.XrLabel493.Name = "XrLabel493"
        Me.XrLabel493.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel493.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel493.StylePriority.UseBorders = False
        Me.XrLabel493.StylePriority.UseFont = False
        Me.XrLabel493.StylePriority.UseTextAlignment = False
        Me.XrLabel493.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel494
        '
        Me.XrLabel494.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel494.CanGrow = False
        Me.XrLabel494.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel494.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1369.889!)
        Me.XrLabel494.Name = "XrLabel494"
        Me.XrLabel494.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel494.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel494.StylePriority.UseBorders = False
        Me.XrLabel494.StylePriority.UseFont = False
        Me.XrLabel494.StylePriority.UseTextAlignment = False
        Me.XrLabel494.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel495
        '
        Me.XrLabel495.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel495.CanGrow = False
        Me.XrLabel495.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel495.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1369.889!)
        Me.XrLabel495.Name = "XrLabel495"
        Me.XrLabel495.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel495.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel495.StylePriority.UseBorders = False
        Me.XrLabel495.StylePriority.UseFont = False
        Me.XrLabel495.StylePriority.UseTextAlignment = False
        Me.XrLabel495.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel496
        '
        Me.XrLabel496.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel496.CanGrow = False
        Me.XrLabel496.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel496.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1369.889!)
        Me.XrLabel496.Name = "XrLabel496"
        Me.XrLabel496.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel496.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel496.StylePriority.UseBorders = False
        Me.XrLabel496.StylePriority.UseFont = False
        Me.XrLabel496.StylePriority.UseTextAlignment = False
        Me.XrLabel496.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel497
        '
        Me.XrLabel497.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel497.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel497.CanGrow = False
        Me.XrLabel497.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel497.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1387.565!)
        Me.XrLabel497.Name = "XrLabel497"
        Me.XrLabel497.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel497.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel497.StylePriority.UseBackColor = False
        Me.XrLabel497.StylePriority.UseBorders = False
        Me.XrLabel497.StylePriority.UseFont = False
        Me.XrLabel497.StylePriority.UseTextAlignment = False
        Me.XrLabel497.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel498
        '
        Me.XrLabel498.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel498.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel498.CanGrow = False
        Me.XrLabel498.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel498.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1387.565!)
        Me.XrLabel498.Name = "XrLabel498"
        Me.XrLabel498.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel498.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel498.StylePriority.UseBackColor = False
        Me.XrLabel498.StylePriority.UseBorders = False
        Me.XrLabel498.StylePriority.UseFont = False
        Me.XrLabel498.StylePriority.UseTextAlignment = False
        Me.XrLabel498.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel499
        '
        Me.XrLabel499.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel499.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel499.CanGrow = False
        Me.XrLabel499.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel499.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1387.565!)
        Me.XrLabel499.Name = "XrLabel499"
        Me.XrLabel499.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel499.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel499.StylePriority.UseBackColor = False
        Me.XrLabel499.StylePriority.UseBorders = False
        Me.XrLabel499.StylePriority.UseFont = False
        Me.XrLabel499.StylePriority.UseTextAlignment = False
        Me.XrLabel499.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel500
        '
        Me.XrLabel500.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel500.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel500.CanGrow = False
        Me.XrLabel500.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel500.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1387.565!)
        Me.XrLabel500.Name = "XrLabel500"
        Me.XrLabel500.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel500.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel500.StylePriority.UseBackColor = False
        Me.XrLabel500.StylePriority.UseBorders = False
        Me.XrLabel500.StylePriority.UseFont = False
        Me.XrLabel500.StylePriority.UseTextAlignment = False
        Me.XrLabel500.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel501
        '
        Me.XrLabel501.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel501.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel501.CanGrow = False
        Me.XrLabel501.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel501.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1387.565!)
        Me.XrLabel501.Name = "XrLabel501"
        Me.XrLabel501.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel501.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel501.StylePriority.UseBackColor = False
        Me.XrLabel501.StylePriority.UseBorders = False
        Me.XrLabel501.StylePriority.UseFont = False
        Me.XrLabel501.StylePriority.UseTextAlignment = False
        Me.XrLabel501.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's16Naziv
        '
        Me.s16Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s16Naziv.BorderColor = System.Drawing.Color.Black
        Me.s16Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s16Naziv.CanGrow = False
        Me.s16Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s16Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1387.565!)
        Me.s16Naziv.Name = "s16Naziv"
        Me.s16Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s16Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s16Naziv.StylePriority.UseBackColor = False
        Me.s16Naziv.StylePriority.UseBorderColor = False
        Me.s16Naziv.StylePriority.UseBorders = False
        Me.s16Naziv.StylePriority.UseFont = False
        Me.s16Naziv.StylePriority.UseTextAlignment = False
        Me.s16Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's16Sifra
        '
        Me.s16Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s16Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s16Sifra.CanGrow = False
        Me.s16Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s16Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99986!, 1387.565!)
        Me.s16Sifra.Name = "s16Sifra"
        Me.s16Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s16Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s16Sifra.StylePriority.UseBackColor = False
        Me.s16Sifra.StylePriority.UseBorders = False
        Me.s16Sifra.StylePriority.UseFont = False
        Me.s16Sifra.StylePriority.UseTextAlignment = False
        Me.s16Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's16Kol
        '
        Me.s16Kol.BackColor = System.Drawing.Color.LightGray
        Me.s16Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s16Kol.CanGrow = False
        Me.s16Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s16Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1387.565!)
        Me.s16Kol.Name = "s16Kol"
        Me.s16Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s16Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s16Kol.StylePriority.UseBackColor = False
        Me.s16Kol.StylePriority.UseBorders = False
        Me.s16Kol.StylePriority.UseFont = False
        Me.s16Kol.StylePriority.UseTextAlignment = False
        Me.s16Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's14Kol
        '
        Me.s14Kol.BackColor = System.Drawing.Color.LightGray
        Me.s14Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s14Kol.CanGrow = False
        Me.s14Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s14Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1352.212!)
        Me.s14Kol.Name = "s14Kol"
        Me.s14Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s14Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s14Kol.StylePriority.UseBackColor = False
        Me.s14Kol.StylePriority.UseBorders = False
        Me.s14Kol.StylePriority.UseFont = False
        Me.s14Kol.StylePriority.UseTextAlignment = False
        Me.s14Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's14Sifra
        '
        Me.s14Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s14Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s14Sifra.CanGrow = False
        Me.s14Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s14Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99989!, 1352.212!)
        Me.s14Sifra.Name = "s14Sifra"
        Me.s14Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s14Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s14Sifra.StylePriority.UseBackColor = False
        Me.s14Sifra.StylePriority.UseBorders = False
        Me.s14Sifra.StylePriority.UseFont = False
        Me.s14Sifra.StylePriority.UseTextAlignment = False
        Me.s14Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's14Naziv
        '
        Me.s14Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s14Naziv.BorderColor = System.Drawing.Color.Black
        Me.s14Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s14Naziv.CanGrow = False
        Me.s14Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s14Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1352.212!)
        Me.s14Naziv.Name = "s14Naziv"
        Me.s14Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s14Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s14Naziv.StylePriority.UseBackColor = False
        Me.s14Naziv.StylePriority.UseBorderColor = False
        Me.s14Naziv.StylePriority.UseBorders = False
        Me.s14Naziv.StylePriority.UseFont = False
        Me.s14Naziv.StylePriority.UseTextAlignment = False
        Me.s14Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel508
        '
        Me.XrLabel508.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel508.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel508.CanGrow = False
        Me.XrLabel508.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel508.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1352.212!)
        Me.XrLabel508.Name = "XrLabel508"
        Me.XrLabel508.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel508.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel508.StylePriority.UseBackColor = False
        Me.XrLabel508.StylePriority.UseBorders = False
        Me.XrLabel508.StylePriority.UseFont = False
        Me.XrLabel508.StylePriority.UseTextAlignment = False
        Me.XrLabel508.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel509
        '
        Me.XrLabel509.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel509.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel509.CanGrow = False
        Me.XrLabel509.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel509.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1352.212!)
        Me.XrLabel509.Name = "XrLabel509"
        Me.XrLabel509.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel509.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel509.StylePriority.UseBackColor = False
        Me.XrLabel509.StylePriority.UseBorders = False
        Me.XrLabel509.StylePriority.UseFont = False
        Me.XrLabel509.StylePriority.UseTextAlignment = False
        Me.XrLabel509.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel510
        '
        Me.XrLabel510.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel510.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel510.CanGrow = False
        Me.XrLabel510.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel510.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1352.212!)
        Me.XrLabel510.Name = "XrLabel510"
        Me.XrLabel510.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel510.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel510.StylePriority.UseBackColor = False
        Me.XrLabel510.StylePriority.UseBorders = False
        Me.XrLabel510.StylePriority.UseFont = False
        Me.XrLabel510.StylePriority.UseTextAlignment = False
        Me.XrLabel510.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel511
        '
        Me.XrLabel511.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel511.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel511.CanGrow = False
        Me.XrLabel511.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel511.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1352.212!)
        Me.XrLabel511.Name = "XrLabel511"
        Me.XrLabel511.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel511.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel511.StylePriority.UseBackColor = False
        Me.XrLabel511.StylePriority.UseBorders = False
        Me.XrLabel511.StylePriority.UseFont = False
        Me.XrLabel511.StylePriority.UseTextAlignment = False
        Me.XrLabel511.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel512
        '
        Me.XrLabel512.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel512.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel512.CanGrow = False
        Me.XrLabel512.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel512.LocationFloat = New DevExpress.Utils.PointFloat(700.1745!, 1352.212!)
        Me.XrLabel512.Name = "XrLabel512"
        Me.XrLabel512.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel512.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel512.StylePriority.UseBackColor = False
        Me.XrLabel512.StylePriority.UseBorders = False
        Me.XrLabel512.StylePriority.UseFont = False
        Me.XrLabel512.StylePriority.UseTextAlignment = False
        Me.XrLabel512.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel513
        '
        Me.XrLabel513.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel513.CanGrow = False
        Me.XrLabel513.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel513.LocationFloat = New DevExpress.Utils.PointFloat(700.175!, 1334.535!)
        Me.XrLabel513.Name = "XrLabel513"
        Me.XrLabel513.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel513.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel513.StylePriority.UseBorders = False
        Me.XrLabel513.StylePriority.UseFont = False
        Me.XrLabel513.StylePriority.UseTextAlignment = False
        Me.XrLabel513.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel514
        '
        Me.XrLabel514.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel514.CanGrow = False
        Me.XrLabel514.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel514.LocationFloat = New DevExpress.Utils.PointFloat(643.1091!, 1334.535!)
        Me.XrLabel514.Name = "XrLabel514"
        Me.XrLabel514.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel514.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel514.StylePriority.UseBorders = False
        Me.XrLabel514.StylePriority.UseFont = False
        Me.XrLabel514.StylePriority.UseTextAlignment = False
        Me.XrLabel514.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel515
        '
        Me.XrLabel515.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel515.CanGrow = False
        Me.XrLabel515.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel515.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1334.535!)
        Me.XrLabel515.Name = "XrLabel515"
        Me.XrLabel515.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel515.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel515.StylePriority.UseBorders = False
        Me.XrLabel515.StylePriority.UseFont = False
        Me.XrLabel515.StylePriority.UseTextAlignment = False
        Me.XrLabel515.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel516
        '
        Me.XrLabel516.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel516.CanGrow = False
        Me.XrLabel516.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel516.LocationFloat = New DevExpress.Utils.PointFloat(537.3741!, 1334.535!)
        Me.XrLabel516.Name = "XrLabel516"
        Me.XrLabel516.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel516.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel516.StylePriority.UseBorders = False
        Me.XrLabel516.StylePriority.UseFont = False
        Me.XrLabel516.StylePriority.UseTextAlignment = False
        Me.XrLabel516.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel517
        '
        Me.XrLabel517.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel517.CanGrow = False
        Me.XrLabel517.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel517.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1334.535!)
        Me.XrLabel517.Name = "XrLabel517"
        Me.XrLabel517.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel517.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel517.StylePriority.UseBorders = False
        Me.XrLabel517.StylePriority.UseFont = False
        Me.XrLabel517.StylePriority.UseTextAlignment = False
        Me.XrLabel517.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's13Naziv
        '
        Me.s13Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s13Naziv.CanGrow = False
        Me.s13Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s13Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1334.535!)
        Me.s13Naziv.Name = "s13Naziv"
        Me.s13Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s13Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s13Naziv.StylePriority.UseBorders = False
        Me.s13Naziv.StylePriority.UseFont = False
        Me.s13Naziv.StylePriority.UseTextAlignment = False
        Me.s13Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's13Sifra
        '
        Me.s13Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s13Sifra.CanGrow = False
        Me.s13Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s13Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99989!, 1334.535!)
        Me.s13Sifra.Name = "s13Sifra"
        Me.s13Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s13Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s13Sifra.StylePriority.UseBorders = False
        Me.s13Sifra.StylePriority.UseFont = False
        Me.s13Sifra.StylePriority.UseTextAlignment = False
        Me.s13Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's13Kol
        '
        Me.s13Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s13Kol.CanGrow = False
        Me.s13Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s13Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1334.535!)
        Me.s13Kol.Name = "s13Kol"
        Me.s13Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s13Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s13Kol.StylePriority.UseBorders = False
        Me.s13Kol.StylePriority.UseFont = False
        Me.s13Kol.StylePriority.UseTextAlignment = False
        Me.s13Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's5Kol
        '
        Me.s5Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s5Kol.CanGrow = False
        Me.s5Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s5Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1193.123!)
        Me.s5Kol.Name = "s5Kol"
        Me.s5Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s5Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s5Kol.StylePriority.UseBorders = False
        Me.s5Kol.StylePriority.UseFont = False
        Me.s5Kol.StylePriority.UseTextAlignment = False
        Me.s5Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's5Sifra
        '
        Me.s5Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s5Sifra.CanGrow = False
        Me.s5Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s5Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1193.123!)
        Me.s5Sifra.Name = "s5Sifra"
        Me.s5Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s5Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
    End Sub

End Class
