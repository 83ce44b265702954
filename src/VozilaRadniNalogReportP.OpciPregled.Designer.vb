Partial Public Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VozilaRadniNalogReportP))
        CType(Me.XrLabel126, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Dolijevanje tekućine za čišćenje stakla"
        Me.XrLabel126.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel127.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel127.CanGrow = False
        Me.XrLabel127.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel127.LocationFloat = New DevExpress.Utils.PointFloat(315.7221!, 390.0!)
        Me.XrLabel127.Name = "XrLabel127"
        Me.XrLabel127.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel127.SizeF = New System.Drawing.SizeF(168.7846!, 14.00003!)
        Me.XrLabel127.StylePriority.UseBorders = False
        Me.XrLabel127.StylePriority.UseFont = False
        Me.XrLabel127.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel127, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Dolijevanje tekućenje za hlađenje"
        Me.XrLabel127.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel128.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel128.CanGrow = False
        Me.XrLabel128.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel128.LocationFloat = New DevExpress.Utils.PointFloat(315.7221!, 408.0001!)
        Me.XrLabel128.Name = "XrLabel128"
        Me.XrLabel128.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel128.SizeF = New System.Drawing.SizeF(168.7846!, 13.99997!)
        Me.XrLabel128.StylePriority.UseBorders = False
        Me.XrLabel128.StylePriority.UseFont = False
        Me.XrLabel128.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel128, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Čišćenje vozila spolja"
        Me.XrLabel128.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel129.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel129.CanGrow = False
        Me.XrLabel129.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel129.LocationFloat = New DevExpress.Utils.PointFloat(315.7221!, 426.0!)
        Me.XrLabel129.Name = "XrLabel129"
        Me.XrLabel129.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel129.SizeF = New System.Drawing.SizeF(168.7846!, 14.00003!)
        Me.XrLabel129.StylePriority.UseBorders = False
        Me.XrLabel129.StylePriority.UseFont = False
        Me.XrLabel129.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel129, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Čišćenje vozila iznutra"
        Me.XrLabel129.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel97.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel97.CanGrow = False
        Me.XrLabel97.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel97.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 426.0!)
        Me.XrLabel97.Name = "XrLabel97"
        Me.XrLabel97.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel97.SizeF = New System.Drawing.SizeF(172.1109!, 14.0!)
        Me.XrLabel97.StylePriority.UseBorders = False
        Me.XrLabel97.StylePriority.UseFont = False
        Me.XrLabel97.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel97, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje metlica brisača nazad"
        Me.XrLabel97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel96.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel96.CanGrow = False
        Me.XrLabel96.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel96.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 408.0!)
        Me.XrLabel96.Name = "XrLabel96"
        Me.XrLabel96.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel96.SizeF = New System.Drawing.SizeF(172.1109!, 13.99997!)
        Me.XrLabel96.StylePriority.UseBorders = False
        Me.XrLabel96.StylePriority.UseFont = False
        Me.XrLabel96.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel96, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje zadnjih svjetala/sijalica"
        Me.XrLabel96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel95.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel95.CanGrow = False
        Me.XrLabel95.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel95.LocationFloat = New DevExpress.Utils.PointFloat(67.70121!, 390.0!)
        Me.XrLabel95.Name = "XrLabel95"
        Me.XrLabel95.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel95.SizeF = New System.Drawing.SizeF(172.1109!, 14.0!)
        Me.XrLabel95.StylePriority.UseBorders = False
        Me.XrLabel95.StylePriority.UseFont = False
        Me.XrLabel95.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel95, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje guma naprijed"
        Me.XrLabel95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel94.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel94.CanGrow = False
        Me.XrLabel94.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel94.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 372.0!)
        Me.XrLabel94.Name = "XrLabel94"
        Me.XrLabel94.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel94.SizeF = New System.Drawing.SizeF(172.1109!, 14.00003!)
        Me.XrLabel94.StylePriority.UseBorders = False
        Me.XrLabel94.StylePriority.UseFont = False
        Me.XrLabel94.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel94, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje metlica brisača naprijed"
        Me.XrLabel94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(626.8332!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(128.0!, 128.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrLabel93.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel93.CanGrow = False
        Me.XrLabel93.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel93.LocationFloat = New DevExpress.Utils.PointFloat(67.70119!, 354.0!)
        Me.XrLabel93.Name = "XrLabel93"
        Me.XrLabel93.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel93.SizeF = New System.Drawing.SizeF(172.1109!, 14.0!)
        Me.XrLabel93.StylePriority.UseBorders = False
        Me.XrLabel93.StylePriority.UseFont = False
        Me.XrLabel93.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel93, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje prednjih svjetala/sijalica"
        Me.XrLabel93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel92.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel92.CanGrow = False
        Me.XrLabel92.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel92.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 336.0!)
        Me.XrLabel92.Name = "XrLabel92"
        Me.XrLabel92.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel92.SizeF = New System.Drawing.SizeF(172.1109!, 14.00003!)
        Me.XrLabel92.StylePriority.UseBorders = False
        Me.XrLabel92.StylePriority.UseFont = False
        Me.XrLabel92.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel92, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje retrovizora"
        Me.XrLabel92.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel91.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel91.CanGrow = False
        Me.XrLabel91.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel91.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 318.0!)
        Me.XrLabel91.Name = "XrLabel91"
        Me.XrLabel91.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel91.SizeF = New System.Drawing.SizeF(172.1109!, 13.99997!)
        Me.XrLabel91.StylePriority.UseBorders = False
        Me.XrLabel91.StylePriority.UseFont = False
        Me.XrLabel91.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel91, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje stakala i vjetrobranskog stakla"
        Me.XrLabel91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel90.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel90.CanGrow = False
        Me.XrLabel90.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel90.LocationFloat = New DevExpress.Utils.PointFloat(67.70118!, 300.0!)
        Me.XrLabel90.Name = "XrLabel90"
        Me.XrLabel90.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel90.SizeF = New System.Drawing.SizeF(172.1109!, 14.0!)
        Me.XrLabel90.StylePriority.UseBorders = False
        Me.XrLabel90.StylePriority.UseFont = False
        Me.XrLabel90.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel90, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Stanje karoserije i laka na vozilu"
        Me.XrLabel90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel82.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel82.BorderWidth = 1.0!
        Me.XrLabel82.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 372.0!)
        Me.XrLabel82.Multiline = True
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel82.StylePriority.UseBorders = False
        Me.XrLabel82.StylePriority.UseBorderWidth = False
        Me.XrLabel82.StylePriority.UseFont = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel82, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel83.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel83.BorderWidth = 1.0!
        Me.XrLabel83.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel83.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 390.0!)
        Me.XrLabel83.Multiline = True
        Me.XrLabel83.Name = "XrLabel83"
        Me.XrLabel83.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel83.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel83.StylePriority.UseBorders = False
        Me.XrLabel83.StylePriority.UseBorderWidth = False
        Me.XrLabel83.StylePriority.UseFont = False
        Me.XrLabel83.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel83, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel84.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel84.BorderWidth = 1.0!
        Me.XrLabel84.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel84.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 408.0!)
        Me.XrLabel84.Multiline = True
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel84.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel84.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel84.StylePriority.UseBorders = False
        Me.XrLabel84.StylePriority.UseBorderWidth = False
        Me.XrLabel84.StylePriority.UseFont = False
        Me.XrLabel84.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel84, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel85.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel85.BorderWidth = 1.0!
        Me.XrLabel85.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel85.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 426.0!)
        Me.XrLabel85.Multiline = True
        Me.XrLabel85.Name = "XrLabel85"
        Me.XrLabel85.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel85.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel85.StylePriority.UseBorders = False
        Me.XrLabel85.StylePriority.UseBorderWidth = False
        Me.XrLabel85.StylePriority.UseFont = False
        Me.XrLabel85.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel85, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel86.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel86.BorderWidth = 1.0!
        Me.XrLabel86.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel86.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 354.0!)
        Me.XrLabel86.Multiline = True
        Me.XrLabel86.Name = "XrLabel86"
        Me.XrLabel86.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel86.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel86.StylePriority.UseBorders = False
        Me.XrLabel86.StylePriority.UseBorderWidth = False
        Me.XrLabel86.StylePriority.UseFont = False
        Me.XrLabel86.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel86, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel87.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel87.BorderWidth = 1.0!
        Me.XrLabel87.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel87.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 336.0!)
        Me.XrLabel87.Multiline = True
        Me.XrLabel87.Name = "XrLabel87"
        Me.XrLabel87.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel87.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel87.StylePriority.UseBorders = False
        Me.XrLabel87.StylePriority.UseBorderWidth = False
        Me.XrLabel87.StylePriority.UseFont = False
        Me.XrLabel87.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel87, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel88.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel88.BorderWidth = 1.0!
        Me.XrLabel88.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel88.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 318.0!)
        Me.XrLabel88.Multiline = True
        Me.XrLabel88.Name = "XrLabel88"
        Me.XrLabel88.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel88.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel88.StylePriority.UseBorders = False
        Me.XrLabel88.StylePriority.UseBorderWidth = False
        Me.XrLabel88.StylePriority.UseFont = False
        Me.XrLabel88.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel88, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel89.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel89.BorderWidth = 1.0!
        Me.XrLabel89.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel89.LocationFloat = New DevExpress.Utils.PointFloat(44.00001!, 300.0!)
        Me.XrLabel89.Multiline = True
        Me.XrLabel89.Name = "XrLabel89"
        Me.XrLabel89.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel89.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel89.StylePriority.UseBorders = False
        Me.XrLabel89.StylePriority.UseBorderWidth = False
        Me.XrLabel89.StylePriority.UseFont = False
        Me.XrLabel89.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel89, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel74.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel74.BorderWidth = 1.0!
        Me.XrLabel74.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(25.99999!, 300.0!)
        Me.XrLabel74.Multiline = True
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel74.StylePriority.UseBorders = False
        Me.XrLabel74.StylePriority.UseBorderWidth = False
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel74, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel75.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel75.BorderWidth = 1.0!
        Me.XrLabel75.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 318.0!)
        Me.XrLabel75.Multiline = True
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel75.StylePriority.UseBorders = False
        Me.XrLabel75.StylePriority.UseBorderWidth = False
        Me.XrLabel75.StylePriority.UseFont = False
        Me.XrLabel75.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel75, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel76.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel76.BorderWidth = 1.0!
        Me.XrLabel76.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 336.0!)
        Me.XrLabel76.Multiline = True
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel76.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel76.StylePriority.UseBorders = False
        Me.XrLabel76.StylePriority.UseBorderWidth = False
        Me.XrLabel76.StylePriority.UseFont = False
        Me.XrLabel76.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel76, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel77.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel77.BorderWidth = 1.0!
        Me.XrLabel77.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 354.0!)
        Me.XrLabel77.Multiline = True
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel77.StylePriority.UseBorders = False
        Me.XrLabel77.StylePriority.UseBorderWidth = False
        Me.XrLabel77.StylePriority.UseFont = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel77, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel78.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel78.BorderWidth = 1.0!
        Me.XrLabel78.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 426.0!)
        Me.XrLabel78.Multiline = True
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel78.StylePriority.UseBorders = False
        Me.XrLabel78.StylePriority.UseBorderWidth = False
        Me.XrLabel78.StylePriority.UseFont = False
        Me.XrLabel78.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel78, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel79.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel79.BorderWidth = 1.0!
        Me.XrLabel79.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel79.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 408.0!)
        Me.XrLabel79.Multiline = True
        Me.XrLabel79.Name = "XrLabel79"
        Me.XrLabel79.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel79.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel79.StylePriority.UseBorders = False
        Me.XrLabel79.StylePriority.UseBorderWidth = False
        Me.XrLabel79.StylePriority.UseFont = False
        Me.XrLabel79.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel79, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel80.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel80.BorderWidth = 1.0!
        Me.XrLabel80.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel80.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 390.0!)
        Me.XrLabel80.Multiline = True
        Me.XrLabel80.Name = "XrLabel80"
        Me.XrLabel80.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel80.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel80.StylePriority.UseBorders = False
        Me.XrLabel80.StylePriority.UseBorderWidth = False
        Me.XrLabel80.StylePriority.UseFont = False
        Me.XrLabel80.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel80, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel81.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel81.BorderWidth = 1.0!
        Me.XrLabel81.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(25.99999!, 372.0!)
        Me.XrLabel81.Multiline = True
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel81.StylePriority.UseBorders = False
        Me.XrLabel81.StylePriority.UseBorderWidth = False
        Me.XrLabel81.StylePriority.UseFont = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel81, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel70.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel70.BorderWidth = 1.0!
        Me.XrLabel70.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 372.0!)
        Me.XrLabel70.Multiline = True
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel70.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel70.StylePriority.UseBorders = False
        Me.XrLabel70.StylePriority.UseBorderWidth = False
        Me.XrLabel70.StylePriority.UseFont = False
        Me.XrLabel70.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel70, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel71.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel71.BorderWidth = 1.0!
        Me.XrLabel71.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 390.0!)
        Me.XrLabel71.Multiline = True
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel71.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel71.StylePriority.UseBorders = False
        Me.XrLabel71.StylePriority.UseBorderWidth = False
        Me.XrLabel71.StylePriority.UseFont = False
        Me.XrLabel71.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel71, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel72.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel72.BorderWidth = 1.0!
        Me.XrLabel72.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 408.0!)
        Me.XrLabel72.Multiline = True
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel72.StylePriority.UseBorders = False
        Me.XrLabel72.StylePriority.UseBorderWidth = False
        Me.XrLabel72.StylePriority.UseFont = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel72, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel73.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel73.BorderWidth = 1.0!
        Me.XrLabel73.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 426.0!)
        Me.XrLabel73.Multiline = True
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel73.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel73.StylePriority.UseBorders = False
        Me.XrLabel73.StylePriority.UseBorderWidth = False
        Me.XrLabel73.StylePriority.UseFont = False
        Me.XrLabel73.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel73, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel69.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel69.BorderWidth = 1.0!
        Me.XrLabel69.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 354.0!)
        Me.XrLabel69.Multiline = True
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel69.StylePriority.UseBorders = False
        Me.XrLabel69.StylePriority.UseBorderWidth = False
        Me.XrLabel69.StylePriority.UseFont = False
        Me.XrLabel69.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel69, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel68.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel68.BorderWidth = 1.0!
        Me.XrLabel68.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 336.0!)
        Me.XrLabel68.Multiline = True
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel68.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel68.StylePriority.UseBorders = False
        Me.XrLabel68.StylePriority.UseBorderWidth = False
        Me.XrLabel68.StylePriority.UseFont = False
        Me.XrLabel68.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel68, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel67.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel67.BorderWidth = 1.0!
        Me.XrLabel67.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(7.999992!, 318.0!)
        Me.XrLabel67.Multiline = True
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseBorderWidth = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel67, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel66.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel66.BorderWidth = 1.0!
        Me.XrLabel66.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 300.0!)
        Me.XrLabel66.Multiline = True
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel66.StylePriority.UseBorders = False
        Me.XrLabel66.StylePriority.UseBorderWidth = False
        Me.XrLabel66.StylePriority.UseFont = False
        Me.XrLabel66.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel66, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = vbCrLf
        Me.XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel65.BackColor = System.Drawing.Color.Silver
        Me.XrLabel65.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel65.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(509.2605!, 264.0!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(255.0!, 20.2222!)
        Me.XrLabel65.StylePriority.UseBackColor = False
        Me.XrLabel65.StylePriority.UseBorders = False
        Me.XrLabel65.StylePriority.UseFont = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel65, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "OSTALE USLUGE"
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel64.BackColor = System.Drawing.Color.Silver
        Me.XrLabel64.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel64.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(106.9374!, 264.0!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(399.0625!, 20.2222!)
        Me.XrLabel64.StylePriority.UseBackColor = False
        Me.XrLabel64.StylePriority.UseBorders = False
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel64, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "predstavlja vizuelno stanje vozila i isključuje greške odnosno kvarove koji nisu v" & _
    "idljivi."
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel63.BackColor = System.Drawing.Color.Silver
        Me.XrLabel63.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel63.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 264.0!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(106.9374!, 20.2222!)
        Me.XrLabel63.StylePriority.UseBackColor = False
        Me.XrLabel63.StylePriority.UseBorders = False
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel63, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "OPĆI PREGLED"
        Me.XrLabel63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel57.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel57.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(653.3851!, 243.5834!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(110.3543!, 15.99994!)
        Me.XrLabel57.StylePriority.UseBorderDashStyle = False
        Me.XrLabel57.StylePriority.UseBorders = False
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel58.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(603.9601!, 243.5834!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(48.229!, 16.0!)
        Me.XrLabel58.StylePriority.UseBorders = False
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        CType(Me.XrLabel58, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Trajanje"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel59.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel59.BorderWidth = 1.0!
        Me.XrLabel59.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(560.9305!, 243.5834!)
        Me.XrLabel59.Multiline = True
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(16.0!, 16.0!)
        Me.XrLabel59.StylePriority.UseBorders = False
        Me.XrLabel59.StylePriority.UseBorderWidth = False
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.StylePriority.UseTextAlignment = False

    End Sub

End Class
