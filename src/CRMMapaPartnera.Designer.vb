<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMMapaPartnera
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ImageTilesLayer1 As DevExpress.XtraMap.ImageTilesLayer = New DevExpress.XtraMap.ImageTilesLayer()
        Dim BingMapDataProvider1 As DevExpress.XtraMap.BingMapDataProvider = New DevExpress.XtraMap.BingMapDataProvider()
        Me.MapaPartnera = New DevExpress.XtraMap.MapControl()
        Me.meResult = New DevExpress.XtraEditors.MemoEdit()
        Me.btnGeocode = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.MapaPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MapaPartnera
        '
        Me.MapaPartnera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MapaPartnera.CenterPoint = New DevExpress.XtraMap.GeoPoint(43.8809627, 18.3950188)
        BingMapDataProvider1.BingKey = bingKljuc
        BingMapDataProvider1.CacheOptions.DiskExpireTime = System.TimeSpan.Parse("12:00:00")
        BingMapDataProvider1.CacheOptions.DiskFolder = "C:\Temp\Mape"
        BingMapDataProvider1.CacheOptions.DiskLimit = 500
        BingMapDataProvider1.CacheOptions.MemoryLimit = 512
        BingMapDataProvider1.TileSource = Nothing
        ImageTilesLayer1.DataProvider = BingMapDataProvider1
        ImageTilesLayer1.Name = "imageLayer"
        Me.MapaPartnera.Layers.Add(ImageTilesLayer1)
        Me.MapaPartnera.Location = New System.Drawing.Point(12, 12)
        Me.MapaPartnera.Name = "MapaPartnera"
        Me.MapaPartnera.Size = New System.Drawing.Size(1182, 584)
        Me.MapaPartnera.TabIndex = 0
        Me.MapaPartnera.ZoomLevel = 8.0R
        '
        'meResult
        '
        Me.meResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.meResult.Location = New System.Drawing.Point(12, 602)
        Me.meResult.Name = "meResult"
        Me.meResult.Size = New System.Drawing.Size(630, 96)
        Me.meResult.TabIndex = 1
        '
        'btnGeocode
        '
        Me.btnGeocode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGeocode.Location = New System.Drawing.Point(648, 603)
        Me.btnGeocode.Name = "btnGeocode"
        Me.btnGeocode.Size = New System.Drawing.Size(137, 39)
        Me.btnGeocode.TabIndex = 2
        Me.btnGeocode.Text = "Snimi koordinate"
        '
        'CRMMapaPartnera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 710)
        Me.Controls.Add(Me.btnGeocode)
        Me.Controls.Add(Me.meResult)
        Me.Controls.Add(Me.MapaPartnera)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMMapaPartnera"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMMapaPartnera"
        CType(Me.MapaPartnera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MapaPartnera As DevExpress.XtraMap.MapControl
    Friend WithEvents meResult As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnGeocode As DevExpress.XtraEditors.SimpleButton
End Class
