Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'XrLabel569
        '
        Me.XrLabel569.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel569.CanGrow = False
        Me.XrLabel569.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel569.LocationFloat = New DevExpress.Utils.PointFloat(700.1766!, 1606.295!)
        Me.XrLabel569.Name = "XrLabel569"
        Me.XrLabel569.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel569.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel569.StylePriority.UseBorders = False
        Me.XrLabel569.StylePriority.UseFont = False
        Me.XrLabel569.StylePriority.UseTextAlignment = False
        Me.XrLabel569.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel570
        '
        Me.XrLabel570.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel570.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel570.CanGrow = False
        Me.XrLabel570.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel570.LocationFloat = New DevExpress.Utils.PointFloat(699.6552!, 1623.971!)
        Me.XrLabel570.Name = "XrLabel570"
        Me.XrLabel570.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel570.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel570.StylePriority.UseBackColor = False
        Me.XrLabel570.StylePriority.UseBorders = False
        Me.XrLabel570.StylePriority.UseFont = False
        Me.XrLabel570.StylePriority.UseTextAlignment = False
        Me.XrLabel570.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel571
        '
        Me.XrLabel571.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel571.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel571.CanGrow = False
        Me.XrLabel571.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel571.LocationFloat = New DevExpress.Utils.PointFloat(643.1105!, 1623.971!)
        Me.XrLabel571.Name = "XrLabel571"
        Me.XrLabel571.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel571.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel571.StylePriority.UseBackColor = False
        Me.XrLabel571.StylePriority.UseBorders = False
        Me.XrLabel571.StylePriority.UseFont = False
        Me.XrLabel571.StylePriority.UseTextAlignment = False
        Me.XrLabel571.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel572
        '
        Me.XrLabel572.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel572.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel572.CanGrow = False
        Me.XrLabel572.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel572.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1623.971!)
        Me.XrLabel572.Name = "XrLabel572"
        Me.XrLabel572.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel572.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel572.StylePriority.UseBackColor = False
        Me.XrLabel572.StylePriority.UseBorders = False
        Me.XrLabel572.StylePriority.UseFont = False
        Me.XrLabel572.StylePriority.UseTextAlignment = False
        Me.XrLabel572.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel573
        '
        Me.XrLabel573.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel573.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel573.CanGrow = False
        Me.XrLabel573.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel573.LocationFloat = New DevExpress.Utils.PointFloat(537.4855!, 1623.971!)
        Me.XrLabel573.Name = "XrLabel573"
        Me.XrLabel573.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel573.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel573.StylePriority.UseBackColor = False
        Me.XrLabel573.StylePriority.UseBorders = False
        Me.XrLabel573.StylePriority.UseFont = False
        Me.XrLabel573.StylePriority.UseTextAlignment = False
        Me.XrLabel573.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel574
        '
        Me.XrLabel574.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel574.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel574.CanGrow = False
        Me.XrLabel574.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel574.LocationFloat = New DevExpress.Utils.PointFloat(484.6178!, 1623.971!)
        Me.XrLabel574.Name = "XrLabel574"
        Me.XrLabel574.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel574.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel574.StylePriority.UseBackColor = False
        Me.XrLabel574.StylePriority.UseBorders = False
        Me.XrLabel574.StylePriority.UseFont = False
        Me.XrLabel574.StylePriority.UseTextAlignment = False
        Me.XrLabel574.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel575
        '
        Me.XrLabel575.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel575.BorderColor = System.Drawing.Color.Black
        Me.XrLabel575.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel575.CanGrow = False
        Me.XrLabel575.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel575.LocationFloat = New DevExpress.Utils.PointFloat(221.9232!, 1623.971!)
        Me.XrLabel575.Name = "XrLabel575"
        Me.XrLabel575.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel575.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.XrLabel575.StylePriority.UseBackColor = False
        Me.XrLabel575.StylePriority.UseBorderColor = False
        Me.XrLabel575.StylePriority.UseBorders = False
        Me.XrLabel575.StylePriority.UseFont = False
        Me.XrLabel575.StylePriority.UseTextAlignment = False
        Me.XrLabel575.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel576
        '
        Me.XrLabel576.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel576.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel576.CanGrow = False
        Me.XrLabel576.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel576.LocationFloat = New DevExpress.Utils.PointFloat(40.11119!, 1623.971!)
        Me.XrLabel576.Name = "XrLabel576"
        Me.XrLabel576.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel576.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.XrLabel576.StylePriority.UseBackColor = False
        Me.XrLabel576.StylePriority.UseBorders = False
        Me.XrLabel576.StylePriority.UseFont = False
        Me.XrLabel576.StylePriority.UseTextAlignment = False
        Me.XrLabel576.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel577
        '
        Me.XrLabel577.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel577.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel577.CanGrow = False
        Me.XrLabel577.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel577.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1623.971!)
        Me.XrLabel577.Name = "XrLabel577"
        Me.XrLabel577.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel577.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.XrLabel577.StylePriority.UseBackColor = False
        Me.XrLabel577.StylePriority.UseBorders = False
        Me.XrLabel577.StylePriority.UseFont = False
        Me.XrLabel577.StylePriority.UseTextAlignment = False
        Me.XrLabel577.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel578
        '
        Me.XrLabel578.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel578.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel578.CanGrow = False
        Me.XrLabel578.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel578.LocationFloat = New DevExpress.Utils.PointFloat(2.889923E-05!, 1553.265!)
        Me.XrLabel578.Name = "XrLabel578"
        Me.XrLabel578.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel578.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.XrLabel578.StylePriority.UseBackColor = False
        Me.XrLabel578.StylePriority.UseBorders = False
        Me.XrLabel578.StylePriority.UseFont = False
        Me.XrLabel578.StylePriority.UseTextAlignment = False
        Me.XrLabel578.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel579
        '
        Me.XrLabel579.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel579.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel579.CanGrow = False
        Me.XrLabel579.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel579.LocationFloat = New DevExpress.Utils.PointFloat(40.11119!, 1553.265!)
        Me.XrLabel579.Name = "XrLabel579"
        Me.XrLabel579.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel579.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.XrLabel579.StylePriority.UseBackColor = False
        Me.XrLabel579.StylePriority.UseBorders = False
        Me.XrLabel579.StylePriority.UseFont = False
        Me.XrLabel579.StylePriority.UseTextAlignment = False
        Me.XrLabel579.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel580
        '
        Me.XrLabel580.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel580.BorderColor = System.Drawing.Color.Black
        Me.XrLabel580.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel580.CanGrow = False
        Me.XrLabel580.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel580.LocationFloat = New DevExpress.Utils.PointFloat(221.9232!, 1553.265!)
        Me.XrLabel580.Name = "XrLabel580"
        Me.XrLabel580.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel580.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.XrLabel580.StylePriority.UseBackColor = False
        Me.XrLabel580.StylePriority.UseBorderColor = False
        Me.XrLabel580.StylePriority.UseBorders = False
        Me.XrLabel580.StylePriority.UseFont = False
        Me.XrLabel580.StylePriority.UseTextAlignment = False
        Me.XrLabel580.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel581
        '
        Me.XrLabel581.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel581.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel581.CanGrow = False
        Me.XrLabel581.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel581.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1553.265!)
        Me.XrLabel581.Name = "XrLabel581"
        Me.XrLabel581.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel581.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel581.StylePriority.UseBackColor = False
        Me.XrLabel581.StylePriority.UseBorders = False
        Me.XrLabel581.StylePriority.UseFont = False
        Me.XrLabel581.StylePriority.UseTextAlignment = False
        Me.XrLabel581.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel582
        '
        Me.XrLabel582.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel582.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel582.CanGrow = False
        Me.XrLabel582.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel582.LocationFloat = New DevExpress.Utils.PointFloat(537.3739!, 1553.265!)
        Me.XrLabel582.Name = "XrLabel582"
        Me.XrLabel582.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel582.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel582.StylePriority.UseBackColor = False
        Me.XrLabel582.StylePriority.UseBorders = False
        Me.XrLabel582.StylePriority.UseFont = False
        Me.XrLabel582.StylePriority.UseTextAlignment = False
        Me.XrLabel582.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel583
        '
        Me.XrLabel583.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel583.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel583.CanGrow = False
        Me.XrLabel583.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel583.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1553.265!)
        Me.XrLabel583.Name = "XrLabel583"
        Me.XrLabel583.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel583.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel583.StylePriority.UseBackColor = False
        Me.XrLabel583.StylePriority.UseBorders = False
        Me.XrLabel583.StylePriority.UseFont = False
        Me.XrLabel583.StylePriority.UseTextAlignment = False
        Me.XrLabel583.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel584
        '
        Me.XrLabel584.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel584.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel584.CanGrow = False
        Me.XrLabel584.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel584.LocationFloat = New DevExpress.Utils.PointFloat(643.1088!, 1553.265!)
        Me.XrLabel584.Name = "XrLabel584"
        Me.XrLabel584.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel584.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel584.StylePriority.UseBackColor = False
        Me.XrLabel584.StylePriority.UseBorders = False
        Me.XrLabel584.StylePriority.UseFont = False
        Me.XrLabel584.StylePriority.UseTextAlignment = False
        Me.XrLabel584.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel585
        '
        Me.XrLabel585.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel585.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel585.CanGrow = False
        Me.XrLabel585.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel585.LocationFloat = New DevExpress.Utils.PointFloat(700.1744!, 1553.265!)
        Me.XrLabel585.Name = "XrLabel585"
        Me.XrLabel585.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel585.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel585.StylePriority.UseBackColor = False
        Me.XrLabel585.StylePriority.UseBorders = False
        Me.XrLabel585.StylePriority.UseFont = False
        Me.XrLabel585.StylePriority.UseTextAlignment = False
        Me.XrLabel585.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel586
        '
        Me.XrLabel586.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel586.CanGrow = False
        Me.XrLabel586.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel586.LocationFloat = New DevExpress.Utils.PointFloat(700.1749!, 1535.589!)
        Me.XrLabel586.Name = "XrLabel586"
        Me.XrLabel586.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel586.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel586.StylePriority.UseBorders = False
        Me.XrLabel586.StylePriority.UseFont = False
        Me.XrLabel586.StylePriority.UseTextAlignment = False
        Me.XrLabel586.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel587
        '
        Me.XrLabel587.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel587.CanGrow = False
        Me.XrLabel587.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel587.LocationFloat = New DevExpress.Utils.PointFloat(643.1091!, 1535.589!)
        Me.XrLabel587.Name = "XrLabel587"
        Me.XrLabel587.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel587.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel587.StylePriority.UseBorders = False
        Me.XrLabel587.StylePriority.UseFont = False
        Me.XrLabel587.StylePriority.UseTextAlignment = False
        Me.XrLabel587.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel588
        '
        Me.XrLabel588.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel588.CanGrow = False
        Me.XrLabel588.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel588.LocationFloat = New DevExpress.Utils.PointFloat(590.2415!, 1535.589!)
        Me.XrLabel588.Name = "XrLabel588"
        Me.XrLabel588.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel588.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel588.StylePriority.UseBorders = False
        Me.XrLabel588.StylePriority.UseFont = False
        Me.XrLabel588.StylePriority.UseTextAlignment = False
        Me.XrLabel588.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel589
        '
        Me.XrLabel589.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel589.CanGrow = False
        Me.XrLabel589.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel589.LocationFloat = New DevExpress.Utils.PointFloat(537.3741!, 1535.589!)
        Me.XrLabel589.Name = "XrLabel589"
        Me.XrLabel589.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel589.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel589.StylePriority.UseBorders = False
        Me.XrLabel589.StylePriority.UseFont = False
        Me.XrLabel589.StylePriority.UseTextAlignment = False
        Me.XrLabel589.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel590
        '
        Me.XrLabel590.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel590.CanGrow = False
        Me.XrLabel590.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel590.LocationFloat = New DevExpress.Utils.PointFloat(484.5065!, 1535.589!)
        Me.XrLabel590.Name = "XrLabel590"
        Me.XrLabel590.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel590.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel590.StylePriority.UseBorders = False
        Me.XrLabel590.StylePriority.UseFont = False
        Me.XrLabel590.StylePriority.UseTextAlignment = False
        Me.XrLabel590.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel591
        '
        Me.XrLabel591.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel591.CanGrow = False
        Me.XrLabel591.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel591.LocationFloat = New DevExpress.Utils.PointFloat(221.9232!, 1535.589!)
        Me.XrLabel591.Name = "XrLabel591"
        Me.XrLabel591.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel591.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.XrLabel591.StylePriority.UseBorders = False
        Me.XrLabel591.StylePriority.UseFont = False
        Me.XrLabel591.StylePriority.UseTextAlignment = False
        Me.XrLabel591.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel592
        '
        Me.XrLabel592.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel592.CanGrow = False
        Me.XrLabel592.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel592.LocationFloat = New DevExpress.Utils.PointFloat(40.11099!, 1535.589!)
        Me.XrLabel592.Name = "XrLabel592"
        Me.XrLabel592.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel592.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.XrLabel592.StylePriority.UseBorders = False
        Me.XrLabel592.StylePriority.UseFont = False
        Me.XrLabel592.StylePriority.UseTextAlignment = False
        Me.XrLabel592.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel593
        '
        Me.XrLabel593.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel593.CanGrow = False
        Me.XrLabel593.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel593.LocationFloat = New DevExpress.Utils.PointFloat(2.889923E-05!, 1535.589!)
        Me.XrLabel593.Name = "XrLabel593"
        Me.XrLabel593.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel593.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.XrLabel593.StylePriority.UseBorders = False
        Me.XrLabel593.StylePriority.UseFont = False
        Me.XrLabel593.StylePriority.UseTextAlignment = False
        Me.XrLabel593.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel553
        '
        Me.XrLabel553.BackColor = System.Drawing.Color.Indigo
        Me.XrLabel553.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel553.CanGrow = False
        Me.XrLabel553.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel553.ForeColor = System.Drawing.Color.White
        Me.XrLabel553.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1493.172!)
        Me.XrLabel553.Name = "XrLabel553"
        Me.XrLabel553.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel553.SizeF = New System.Drawing.SizeF(764.2606!, 16.0!)
        Me.XrLabel553.StylePriority.UseBackColor = False
        Me.XrLabel553.StylePriority.UseBorders = False
        Me.XrLabel553.StylePriority.UseFont = False
        Me.XrLabel553.StylePriority.UseForeColor = False
        Me.XrLabel553.StylePriority.UseTextAlignment = False
        Me.XrLabel553.Text = "NAKNADNO IZVEDENI RADOVI, OPIS IZVEDENIH RADOVA I REZERVNIH DIJELOVA"
        Me.XrLabel553.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel554
        '
        Me.XrLabel554.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel554.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel554.CanGrow = False
        Me.XrLabel554.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel554.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1509.172!)
        Me.XrLabel554.Name = "XrLabel554"
        Me.XrLabel554.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel554.SizeF = New System.Drawing.SizeF(40.00002!, 26.41675!)
        Me.XrLabel554.StylePriority.UseBackColor = False
        Me.XrLabel554.StylePriority.UseBorders = False
        Me.XrLabel554.StylePriority.UseFont = False
        Me.XrLabel554.StylePriority.UseTextAlignment = False
        Me.XrLabel554.Text = "Količina"
        Me.XrLabel554.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel555
        '
        Me.XrLabel555.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel555.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel555.CanGrow = False
        Me.XrLabel555.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel555.LocationFloat = New DevExpress.Utils.PointFloat(40.11099!, 1509.172!)
        Me.XrLabel555.Multiline = True
        Me.XrLabel555.Name = "XrLabel555"
        Me.XrLabel555.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel555.SizeF = New System.Drawing.SizeF(181.8121!, 26.41675!)
        Me.XrLabel555.StylePriority.UseBackColor = False
        Me.XrLabel555.StylePriority.UseBorders = False
        Me.XrLabel555.StylePriority.UseFont = False
        Me.XrLabel555.StylePriority.UseTextAlignment = False
        Me.XrLabel555.Text = "Br. radne operacije/referentni br." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rezervnih dijelova"
        Me.XrLabel555.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel556
        '
        Me.XrLabel556.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel556.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel556.CanGrow = False
        Me.XrLabel556.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel556.LocationFloat = New DevExpress.Utils.PointFloat(221.9231!, 1509.172!)
        Me.XrLabel556.Multiline = True
        Me.XrLabel556.Name = "XrLabel556"
        Me.XrLabel556.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel556.SizeF = New System.Drawing.SizeF(262.6947!, 26.41675!)
        Me.XrLabel556.StylePriority.UseBackColor = False
        Me.XrLabel556.StylePriority.UseBorders = False
        Me.XrLabel556.StylePriority.UseFont = False
        Me.XrLabel556.StylePriority.UseTextAlignment = False
        Me.XrLabel556.Text = "Opis radova na vozilu/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "opis rezervnih dijelova"
        Me.XrLabel556.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel557
        '
        Me.XrLabel557.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel557.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel557.CanGrow = False
        Me.XrLabel557.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel557.LocationFloat = New DevExpress.Utils.PointFloat(484.5068!, 1509.172!)
        Me.XrLabel557.Name = "XrLabel557"
        Me.XrLabel557.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel557.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel557.StylePriority.UseBackColor = False
        Me.XrLabel557.StylePriority.UseBorders = False
        Me.XrLabel557.StylePriority.UseFont = False
        Me.XrLabel557.StylePriority.UseTextAlignment = False
        Me.XrLabel557.Text = "Datum"
        Me.XrLabel557.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel558
        '
        Me.XrLabel558.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel558.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel558.CanGrow = False
        Me.XrLabel558.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel558.LocationFloat = New DevExpress.Utils.PointFloat(537.3745!, 1509.172!)
        Me.XrLabel558.Name = "XrLabel558"
        Me.XrLabel558.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel558.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel558.StylePriority.UseBackColor = False
        Me.XrLabel558.StylePriority.UseBorders = False
        Me.XrLabel558.StylePriority.UseFont = False
        Me.XrLabel558.StylePriority.UseTextAlignment = False
        Me.XrLabel558.Text = "Sat, od"
        Me.XrLabel558.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel559
        '
        Me.XrLabel559.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel559.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel559.CanGrow = False
        Me.XrLabel559.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel559.LocationFloat = New DevExpress.Utils.PointFloat(590.2421!, 1509.172!)
        Me.XrLabel559.Name = "XrLabel559"
        Me.XrLabel559.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel559.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel559.StylePriority.UseBackColor = False
        Me.XrLabel559.StylePriority.UseBorders = False
        Me.XrLabel559.StylePriority.UseFont = False
        Me.XrLabel559.StylePriority.UseTextAlignment = False
        Me.XrLabel559.Text = "Sat, do"
        Me.XrLabel559.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel560
        '
        Me.XrLabel560.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel560.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel560.CanGrow = False
        Me.XrLabel560.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel560.LocationFloat = New DevExpress.Utils.PointFloat(643.1097!, 1509.172!)
        Me.XrLabel560.Name = "XrLabel560"
        Me.XrLabel560.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel560.SizeF = New System.Drawing.SizeF(57.06641!, 26.41675!)
        Me.XrLabel560.StylePriority.UseBackColor = False
        Me.XrLabel560.StylePriority.UseBorders = False
        Me.XrLabel560.StylePriority.UseFont = False
        Me.XrLabel560.StylePriority.UseTextAlignment = False
        Me.XrLabel560.Text = "M-K-L-T-E*"
        Me.XrLabel560.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel561
        '
        Me.XrLabel561.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel561.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel561.CanGrow = False
        Me.XrLabel561.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel561.LocationFloat = New DevExpress.Utils.PointFloat(700.1761!, 1509.172!)
        Me.XrLabel561.Multiline = True
        Me.XrLabel561.Name = "XrLabel561"
        Me.XrLabel561.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel561.SizeF = New System.Drawing.SizeF(64.08459!, 26.41675!)
        Me.XrLabel561.StylePriority.UseBackColor = False
        Me.XrLabel561.StylePriority.UseBorders = False
        Me.XrLabel561.StylePriority.UseFont = False
        Me.XrLabel561.StylePriority.UseTextAlignment = False
        Me.XrLabel561.Text = "Potpis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mehaničara"
        Me.XrLabel561.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's17Kol
        '
        Me.s17Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s17Kol.CanGrow = False
        Me.s17Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s17Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0001155969!, 1405.242!)
        Me.s17Kol.Name = "s17Kol"
        Me.s17Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s17Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s17Kol.StylePriority.UseBorders = False
        Me.s17Kol.StylePriority.UseFont = False
        Me.s17Kol.StylePriority.UseTextAlignment = False
        Me.s17Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's17Sifra
        '
        Me.s17Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s17Sifra.CanGrow = False
        Me.s17Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s17Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99999!, 1405.242!)
        Me.s17Sifra.Name = "s17Sifra"
        Me.s17Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s17Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s17Sifra.StylePriority.UseBorders = False
        Me.s17Sifra.StylePriority.UseFont = False
        Me.s17Sifra.StylePriority.UseTextAlignment = False
        Me.s17Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's17Naziv
        '
        Me.s17Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s17Naziv.CanGrow = False
        Me.s17Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s17Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.812!, 1405.242!)
        Me.s17Naziv.Name = "s17Naziv"
        Me.s17Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s17Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s17Naziv.StylePriority.UseBorders = False
        Me.s17Naziv.StylePriority.UseFont = False
        Me.s17Naziv.StylePriority.UseTextAlignment = False
        Me.s17Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel524
        '
        Me.XrLabel524.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel524.CanGrow = False
        Me.XrLabel524.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel524.LocationFloat = New DevExpress.Utils.PointFloat(484.5066!, 1405.242!)
        Me.XrLabel524.Name = "XrLabel524"
        Me.XrLabel524.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel524.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel524.StylePriority.UseBorders = False
        Me.XrLabel524.StylePriority.UseFont = False
        Me.XrLabel524.StylePriority.UseTextAlignment = False
        Me.XrLabel524.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel525
        '
        Me.XrLabel525.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel525.CanGrow = False
        Me.XrLabel525.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel525.LocationFloat = New DevExpress.Utils.PointFloat(537.3743!, 1405.242!)
        Me.XrLabel525.Name = "XrLabel525"
        Me.XrLabel525.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel525.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel525.StylePriority.UseBorders = False
        Me.XrLabel525.StylePriority.UseFont = False
        Me.XrLabel525.StylePriority.UseTextAlignment = False
        Me.XrLabel525.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel526
        '
        Me.XrLabel526.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel526.CanGrow = False
        Me.XrLabel526.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel526.LocationFloat = New DevExpress.Utils.PointFloat(590.2416!, 1405.242!)
        Me.XrLabel526.Name = "XrLabel526"
        Me.XrLabel526.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel526.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel526.StylePriority.UseBorders = False
        Me.XrLabel526.StylePriority.UseFont = False
        Me.XrLabel526.StylePriority.UseTextAlignment = False
        Me.XrLabel526.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel527
        '
        Me.XrLabel527.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel527.CanGrow = False
        Me.XrLabel527.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel527.LocationFloat = New DevExpress.Utils.PointFloat(643.1093!, 1405.242!)
        Me.XrLabel527.Name = "XrLabel527"
        Me.XrLabel527.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel527.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel527.StylePriority.UseBorders = False
        Me.XrLabel527.StylePriority.UseFont = False
        Me.XrLabel527.StylePriority.UseTextAlignment = False
        Me.XrLabel527.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel528
        '
        Me.XrLabel528.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel528.CanGrow = False
        Me.XrLabel528.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel528.LocationFloat = New DevExpress.Utils.PointFloat(700.175!, 1405.242!)
        Me.XrLabel528.Name = "XrLabel528"
        Me.XrLabel528.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel528.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel528.StylePriority.UseBorders = False
        Me.XrLabel528.StylePriority.UseFont = False
        Me.XrLabel528.StylePriority.UseTextAlignment = False
        Me.XrLabel528.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel529
        '
        Me.XrLabel529.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel529.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel529.CanGrow = False
        Me.XrLabel529.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel529.LocationFloat = New DevExpress.Utils.PointFloat(700.1746!, 1422.919!)
        Me.XrLabel529.Name = "XrLabel529"
        Me.XrLabel529.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel529.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
    End Sub

End Class
