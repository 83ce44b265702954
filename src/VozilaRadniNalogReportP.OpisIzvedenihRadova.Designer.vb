Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        's4Sifra
        '
        Me.s4Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s4Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s4Sifra.StylePriority.UseBackColor = False
        Me.s4Sifra.StylePriority.UseBorders = False
        Me.s4Sifra.StylePriority.UseFont = False
        Me.s4Sifra.StylePriority.UseTextAlignment = False
        Me.s4Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's4Kol
        '
        Me.s4Kol.BackColor = System.Drawing.Color.LightGray
        Me.s4Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s4Kol.CanGrow = False
        Me.s4Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s4Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1175.447!)
        Me.s4Kol.Name = "s4Kol"
        Me.s4Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s4Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s4Kol.StylePriority.UseBackColor = False
        Me.s4Kol.StylePriority.UseBorders = False
        Me.s4Kol.StylePriority.UseFont = False
        Me.s4Kol.StylePriority.UseTextAlignment = False
        Me.s4Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's2Kol
        '
        Me.s2Kol.BackColor = System.Drawing.Color.LightGray
        Me.s2Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s2Kol.CanGrow = False
        Me.s2Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s2Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1140.093!)
        Me.s2Kol.Name = "s2Kol"
        Me.s2Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s2Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s2Kol.StylePriority.UseBackColor = False
        Me.s2Kol.StylePriority.UseBorders = False
        Me.s2Kol.StylePriority.UseFont = False
        Me.s2Kol.StylePriority.UseTextAlignment = False
        Me.s2Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's2Sifra
        '
        Me.s2Sifra.BackColor = System.Drawing.Color.LightGray
        Me.s2Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s2Sifra.CanGrow = False
        Me.s2Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s2Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1140.093!)
        Me.s2Sifra.Name = "s2Sifra"
        Me.s2Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s2Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s2Sifra.StylePriority.UseBackColor = False
        Me.s2Sifra.StylePriority.UseBorders = False
        Me.s2Sifra.StylePriority.UseFont = False
        Me.s2Sifra.StylePriority.UseTextAlignment = False
        Me.s2Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's2Naziv
        '
        Me.s2Naziv.BackColor = System.Drawing.Color.LightGray
        Me.s2Naziv.BorderColor = System.Drawing.Color.Black
        Me.s2Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s2Naziv.CanGrow = False
        Me.s2Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s2Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1140.093!)
        Me.s2Naziv.Name = "s2Naziv"
        Me.s2Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s2Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s2Naziv.StylePriority.UseBackColor = False
        Me.s2Naziv.StylePriority.UseBorderColor = False
        Me.s2Naziv.StylePriority.UseBorders = False
        Me.s2Naziv.StylePriority.UseFont = False
        Me.s2Naziv.StylePriority.UseTextAlignment = False
        Me.s2Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel404
        '
        Me.XrLabel404.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel404.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel404.CanGrow = False
        Me.XrLabel404.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel404.LocationFloat = New DevExpress.Utils.PointFloat(484.5066!, 1140.093!)
        Me.XrLabel404.Name = "XrLabel404"
        Me.XrLabel404.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel404.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel404.StylePriority.UseBackColor = False
        Me.XrLabel404.StylePriority.UseBorders = False
        Me.XrLabel404.StylePriority.UseFont = False
        Me.XrLabel404.StylePriority.UseTextAlignment = False
        Me.XrLabel404.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel405
        '
        Me.XrLabel405.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel405.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel405.CanGrow = False
        Me.XrLabel405.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel405.LocationFloat = New DevExpress.Utils.PointFloat(537.3743!, 1140.093!)
        Me.XrLabel405.Name = "XrLabel405"
        Me.XrLabel405.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel405.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel405.StylePriority.UseBackColor = False
        Me.XrLabel405.StylePriority.UseBorders = False
        Me.XrLabel405.StylePriority.UseFont = False
        Me.XrLabel405.StylePriority.UseTextAlignment = False
        Me.XrLabel405.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel406
        '
        Me.XrLabel406.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel406.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel406.CanGrow = False
        Me.XrLabel406.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel406.LocationFloat = New DevExpress.Utils.PointFloat(590.2419!, 1140.093!)
        Me.XrLabel406.Name = "XrLabel406"
        Me.XrLabel406.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel406.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel406.StylePriority.UseBackColor = False
        Me.XrLabel406.StylePriority.UseBorders = False
        Me.XrLabel406.StylePriority.UseFont = False
        Me.XrLabel406.StylePriority.UseTextAlignment = False
        Me.XrLabel406.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel407
        '
        Me.XrLabel407.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel407.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel407.CanGrow = False
        Me.XrLabel407.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel407.LocationFloat = New DevExpress.Utils.PointFloat(643.1095!, 1140.093!)
        Me.XrLabel407.Name = "XrLabel407"
        Me.XrLabel407.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel407.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel407.StylePriority.UseBackColor = False
        Me.XrLabel407.StylePriority.UseBorders = False
        Me.XrLabel407.StylePriority.UseFont = False
        Me.XrLabel407.StylePriority.UseTextAlignment = False
        Me.XrLabel407.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel408
        '
        Me.XrLabel408.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel408.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel408.CanGrow = False
        Me.XrLabel408.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel408.LocationFloat = New DevExpress.Utils.PointFloat(700.1757!, 1140.093!)
        Me.XrLabel408.Name = "XrLabel408"
        Me.XrLabel408.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel408.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel408.StylePriority.UseBackColor = False
        Me.XrLabel408.StylePriority.UseBorders = False
        Me.XrLabel408.StylePriority.UseFont = False
        Me.XrLabel408.StylePriority.UseTextAlignment = False
        Me.XrLabel408.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(700.1761!, 1122.417!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(64.08435!, 17.67651!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(643.1097!, 1122.417!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(57.06616!, 17.67651!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(590.2419!, 1122.417!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(537.3743!, 1122.417!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(52.86761!, 17.67651!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(484.5067!, 1122.417!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(52.86765!, 17.67651!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's1Naziv
        '
        Me.s1Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s1Naziv.CanGrow = False
        Me.s1Naziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s1Naziv.LocationFloat = New DevExpress.Utils.PointFloat(221.8119!, 1122.417!)
        Me.s1Naziv.Name = "s1Naziv"
        Me.s1Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s1Naziv.SizeF = New System.Drawing.SizeF(262.6946!, 17.67651!)
        Me.s1Naziv.StylePriority.UseBorders = False
        Me.s1Naziv.StylePriority.UseFont = False
        Me.s1Naziv.StylePriority.UseTextAlignment = False
        Me.s1Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's1Sifra
        '
        Me.s1Sifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s1Sifra.CanGrow = False
        Me.s1Sifra.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s1Sifra.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1122.417!)
        Me.s1Sifra.Name = "s1Sifra"
        Me.s1Sifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s1Sifra.SizeF = New System.Drawing.SizeF(181.812!, 17.67651!)
        Me.s1Sifra.StylePriority.UseBorders = False
        Me.s1Sifra.StylePriority.UseFont = False
        Me.s1Sifra.StylePriority.UseTextAlignment = False
        Me.s1Sifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        's1Kol
        '
        Me.s1Kol.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.s1Kol.CanGrow = False
        Me.s1Kol.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.s1Kol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1122.417!)
        Me.s1Kol.Name = "s1Kol"
        Me.s1Kol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.s1Kol.SizeF = New System.Drawing.SizeF(40.00002!, 17.67651!)
        Me.s1Kol.StylePriority.UseBorders = False
        Me.s1Kol.StylePriority.UseFont = False
        Me.s1Kol.StylePriority.UseTextAlignment = False
        Me.s1Kol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(700.176!, 1096.0!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(64.08459!, 26.41675!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Potpis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mehaničara"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(643.1096!, 1096.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(57.06641!, 26.41675!)
        Me.XrLabel10.StylePriority.UseBackColor = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "M-K-L-T-E*"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(590.242!, 1096.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Sat, do"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(537.3743!, 1096.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Sat, od"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(484.5067!, 1096.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(52.86765!, 26.41675!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Datum"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(221.812!, 1096.0!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(262.6947!, 26.41675!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Opis radova na vozilu/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "opis rezervnih dijelova"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1096.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(181.8121!, 26.41675!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Br. radne operacije/referentni br." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rezervnih dijelova"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1096.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(40.00002!, 26.41675!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Količina"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Indigo
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel2.ForeColor = System.Drawing.Color.White
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1080.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(764.2606!, 16.0!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "OPIS IZVEDENIH RADOVA I REZERVNIH DIJELOVA"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel192
        '
        Me.XrLabel192.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel192.BorderWidth = 1.0!
        Me.XrLabel192.CanGrow = False
        Me.XrLabel192.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel192.LocationFloat = New DevExpress.Utils.PointFloat(604.4789!, 754.0001!)
        Me.XrLabel192.Multiline = True
        Me.XrLabel192.Name = "XrLabel192"
        Me.XrLabel192.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel192.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel192.StylePriority.UseBorders = False
        Me.XrLabel192.StylePriority.UseBorderWidth = False
        Me.XrLabel192.StylePriority.UseFont = False
        Me.XrLabel192.StylePriority.UseTextAlignment = False
        Me.XrLabel192.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel192.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel399
        '
        Me.XrLabel399.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel399.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel399.CanGrow = False
        Me.XrLabel399.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel399.LocationFloat = New DevExpress.Utils.PointFloat(600.1656!, 751.9998!)
        Me.XrLabel399.Name = "XrLabel399"
        Me.XrLabel399.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel399.SizeF = New System.Drawing.SizeF(164.0945!, 15.99994!)
        Me.XrLabel399.StylePriority.UseBackColor = False
        Me.XrLabel399.StylePriority.UseBorders = False
        Me.XrLabel399.StylePriority.UseFont = False
        Me.XrLabel399.StylePriority.UseTextAlignment = False
        Me.XrLabel399.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel400
        '
        Me.XrLabel400.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel400.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel400.CanGrow = False
        Me.XrLabel400.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel400.LocationFloat = New DevExpress.Utils.PointFloat(143.8892!, 751.9998!)
        Me.XrLabel400.Name = "XrLabel400"
        Me.XrLabel400.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel400.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel400.StylePriority.UseBackColor = False
        Me.XrLabel400.StylePriority.UseBorders = False
        Me.XrLabel400.StylePriority.UseFont = False
        Me.XrLabel400.StylePriority.UseTextAlignment = False
        Me.XrLabel400.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel401
        '
        Me.XrLabel401.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel401.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel401.CanGrow = False
        Me.XrLabel401.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel401.LocationFloat = New DevExpress.Utils.PointFloat(599.6447!, 735.9999!)
        Me.XrLabel401.Name = "XrLabel401"
        Me.XrLabel401.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel401.SizeF = New System.Drawing.SizeF(164.0945!, 16.0!)
        Me.XrLabel401.StylePriority.UseBackColor = False
        Me.XrLabel401.StylePriority.UseBorders = False
        Me.XrLabel401.StylePriority.UseFont = False
        Me.XrLabel401.StylePriority.UseTextAlignment = False
        Me.XrLabel401.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel402
        '
        Me.XrLabel402.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel402.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel402.CanGrow = False
        Me.XrLabel402.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel402.LocationFloat = New DevExpress.Utils.PointFloat(143.3683!, 735.9999!)
        Me.XrLabel402.Name = "XrLabel402"
        Me.XrLabel402.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel402.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel402.StylePriority.UseBackColor = False
        Me.XrLabel402.StylePriority.UseBorders = False
        Me.XrLabel402.StylePriority.UseFont = False
        Me.XrLabel402.StylePriority.UseTextAlignment = False
        Me.XrLabel402.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel403
        '
        Me.XrLabel403.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel403.BorderWidth = 1.0!
        Me.XrLabel403.CanGrow = False
        Me.XrLabel403.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel403.LocationFloat = New DevExpress.Utils.PointFloat(603.9599!, 737.9999!)
        Me.XrLabel403.Multiline = True
        Me.XrLabel403.Name = "XrLabel403"
        Me.XrLabel403.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel403.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel403.StylePriority.UseBorders = False
        Me.XrLabel403.StylePriority.UseBorderWidth = False
        Me.XrLabel403.StylePriority.UseFont = False
        Me.XrLabel403.StylePriority.UseTextAlignment = False
        Me.XrLabel403.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel403.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel393
        '
        Me.XrLabel393.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel393.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel393.CanGrow = False
        Me.XrLabel393.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel393.LocationFloat = New DevExpress.Utils.PointFloat(143.3684!, 719.9999!)
        Me.XrLabel393.Name = "XrLabel393"
        Me.XrLabel393.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel393.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel393.StylePriority.UseBackColor = False
        Me.XrLabel393.StylePriority.UseBorders = False
        Me.XrLabel393.StylePriority.UseFont = False
        Me.XrLabel393.StylePriority.UseTextAlignment = False
        Me.XrLabel393.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel395
        '
        Me.XrLabel395.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel395.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel395.CanGrow = False
        Me.XrLabel395.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel395.LocationFloat = New DevExpress.Utils.PointFloat(599.6448!, 703.9999!)
        Me.XrLabel395.Name = "XrLabel395"
        Me.XrLabel395.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel395.SizeF = New System.Drawing.SizeF(164.0945!, 16.0!)
        Me.XrLabel395.StylePriority.UseBackColor = False
        Me.XrLabel395.StylePriority.UseBorders = False
        Me.XrLabel395.StylePriority.UseFont = False
        Me.XrLabel395.StylePriority.UseTextAlignment = False
        Me.XrLabel395.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel396
        '
        Me.XrLabel396.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel396.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel396.CanGrow = False
        Me.XrLabel396.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel396.LocationFloat = New DevExpress.Utils.PointFloat(143.3684!, 703.9999!)
        Me.XrLabel396.Name = "XrLabel396"
        Me.XrLabel396.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel396.SizeF = New System.Drawing.SizeF(449.6107!, 16.0!)
        Me.XrLabel396.StylePriority.UseBackColor = False
        Me.XrLabel396.StylePriority.UseBorders = False
        Me.XrLabel396.StylePriority.UseFont = False
        Me.XrLabel396.StylePriority.UseTextAlignment = False
        Me.XrLabel396.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel397
        '
        Me.XrLabel397.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel397.BorderWidth = 1.0!
        Me.XrLabel397.CanGrow = False
        Me.XrLabel397.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel397.LocationFloat = New DevExpress.Utils.PointFloat(603.96!, 705.9999!)
        Me.XrLabel397.Multiline = True
        Me.XrLabel397.Name = "XrLabel397"
        Me.XrLabel397.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel397.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel397.StylePriority.UseBorders = False
        Me.XrLabel397.StylePriority.UseBorderWidth = False
        Me.XrLabel397.StylePriority.UseFont = False
        Me.XrLabel397.StylePriority.UseTextAlignment = False
        Me.XrLabel397.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel397.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel398
        '
        Me.XrLabel398.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel398.BorderWidth = 1.0!
        Me.XrLabel398.CanGrow = False
        Me.XrLabel398.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel398.LocationFloat = New DevExpress.Utils.PointFloat(603.9581!, 722.0001!)
        Me.XrLabel398.Multiline = True
        Me.XrLabel398.Name = "XrLabel398"
        Me.XrLabel398.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel398.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel398.StylePriority.UseBorders = False
        Me.XrLabel398.StylePriority.UseBorderWidth = False
        Me.XrLabel398.StylePriority.UseFont = False
        Me.XrLabel398.StylePriority.UseTextAlignment = False
        Me.XrLabel398.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel398.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel384
        '
        Me.XrLabel384.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel384.BorderWidth = 1.0!
        Me.XrLabel384.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel384.LocationFloat = New DevExpress.Utils.PointFloat(22.00003!, 772.0!)
        Me.XrLabel384.Multiline = True
        Me.XrLabel384.Name = "XrLabel384"
        Me.XrLabel384.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel384.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel384.StylePriority.UseBorders = False
        Me.XrLabel384.StylePriority.UseBorderWidth = False
        Me.XrLabel384.StylePriority.UseFont = False
        Me.XrLabel384.StylePriority.UseTextAlignment = False
        Me.XrLabel384.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel384.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel385
        '
        Me.XrLabel385.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel385.BorderWidth = 1.0!
        Me.XrLabel385.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel385.LocationFloat = New DevExpress.Utils.PointFloat(4.000009!, 772.0!)
        Me.XrLabel385.Multiline = True
        Me.XrLabel385.Name = "XrLabel385"
        Me.XrLabel385.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel385.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel385.StylePriority.UseBorders = False
        Me.XrLabel385.StylePriority.UseBorderWidth = False
        Me.XrLabel385.StylePriority.UseFont = False
        Me.XrLabel385.StylePriority.UseTextAlignment = False
        Me.XrLabel385.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel385.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel386
        '
        Me.XrLabel386.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel386.BorderWidth = 1.0!
        Me.XrLabel386.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel386.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 772.0!)
        Me.XrLabel386.Multiline = True
        Me.XrLabel386.Name = "XrLabel386"
        Me.XrLabel386.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel386.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel386.StylePriority.UseBorders = False
        Me.XrLabel386.StylePriority.UseBorderWidth = False
        Me.XrLabel386.StylePriority.UseFont = False
        Me.XrLabel386.StylePriority.UseTextAlignment = False
        Me.XrLabel386.Text = "Rezervni točak"
        Me.XrLabel386.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel387
        '
        Me.XrLabel387.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel387.BorderWidth = 1.0!
        Me.XrLabel387.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel387.LocationFloat = New DevExpress.Utils.PointFloat(39.99998!, 786.9999!)
        Me.XrLabel387.Multiline = True
        Me.XrLabel387.Name = "XrLabel387"
        Me.XrLabel387.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel387.SizeF = New System.Drawing.SizeF(97.99998!, 14.00006!)
        Me.XrLabel387.StylePriority.UseBorders = False
        Me.XrLabel387.StylePriority.UseBorderWidth = False
        Me.XrLabel387.StylePriority.UseFont = False
        Me.XrLabel387.StylePriority.UseTextAlignment = False
        Me.XrLabel387.Text = "Kit za brzu popr. gume"
    End Sub
End Class
