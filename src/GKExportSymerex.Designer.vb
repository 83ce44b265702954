<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GKExportSymerex
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKExportSymerex))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.deDatumAnalitike = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceTurnover = New DevExpress.XtraEditors.CheckEdit()
        Me.ceStock = New DevExpress.XtraEditors.CheckEdit()
        Me.ceMaterials = New DevExpress.XtraEditors.CheckEdit()
        Me.ceWarehouses = New DevExpress.XtraEditors.CheckEdit()
        Me.ceDelivery = New DevExpress.XtraEditors.CheckEdit()
        Me.ceCustomers = New DevExpress.XtraEditors.CheckEdit()
        Me.btrnSendFTP = New DevExpress.XtraEditors.SimpleButton()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumAnalitike.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumAnalitike.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ceTurnover.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMaterials.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWarehouses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDelivery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCustomers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(13, 377)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.Location = New System.Drawing.Point(246, 230)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 10
        Me.btnExport.Text = "Export CSV"
        '
        'rgVrsta
        '
        Me.rgVrsta.EditValue = CType(0US, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(16, 47)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0US, Short), "Customers"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1US, Short), "Delivery places"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2US, Short), "Distributors warehouse"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3US, Short), "Materials"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4US, Short), "Stock (stanje na dan)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5US, Short), "Turnover (stanje na dan/-35 dana)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6US, Short), "Turnover (Od Datuma - Stanje na dan)")})
        Me.rgVrsta.Size = New System.Drawing.Size(326, 167)
        Me.rgVrsta.TabIndex = 11
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(314, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(54, 54)
        Me.PictureEdit1.TabIndex = 12
        '
        'deDatumAnalitike
        '
        Me.deDatumAnalitike.EditValue = Nothing
        Me.deDatumAnalitike.EnterMoveNextControl = True
        Me.deDatumAnalitike.Location = New System.Drawing.Point(131, 24)
        Me.deDatumAnalitike.Name = "deDatumAnalitike"
        Me.deDatumAnalitike.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumAnalitike.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumAnalitike.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumAnalitike.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumAnalitike.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumAnalitike.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumAnalitike.Properties.Mask.EditMask = ""
        Me.deDatumAnalitike.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumAnalitike.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumAnalitike.Properties.NullDate = New Date(1939, 7, 7, 16, 27, 40, 0)
        Me.deDatumAnalitike.Size = New System.Drawing.Size(127, 20)
        Me.deDatumAnalitike.TabIndex = 14
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(47, 27)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 13
        Me.lblDatum.Text = "lblDatum"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(13, 71)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(360, 300)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.lblOdDatuma)
        Me.XtraTabPage1.Controls.Add(Me.deOdDatuma)
        Me.XtraTabPage1.Controls.Add(Me.rgVrsta)
        Me.XtraTabPage1.Controls.Add(Me.btnExport)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(355, 275)
        Me.XtraTabPage1.Text = "Export CSV"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ceTurnover)
        Me.XtraTabPage2.Controls.Add(Me.ceStock)
        Me.XtraTabPage2.Controls.Add(Me.ceMaterials)
        Me.XtraTabPage2.Controls.Add(Me.ceWarehouses)
        Me.XtraTabPage2.Controls.Add(Me.ceDelivery)
        Me.XtraTabPage2.Controls.Add(Me.ceCustomers)
        Me.XtraTabPage2.Controls.Add(Me.btrnSendFTP)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(355, 275)
        Me.XtraTabPage2.Text = "Send FTP"
        '
        'ceTurnover
        '
        Me.ceTurnover.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceTurnover.EnterMoveNextControl = True
        Me.ceTurnover.Location = New System.Drawing.Point(58, 176)
        Me.ceTurnover.Name = "ceTurnover"
        Me.ceTurnover.Properties.Caption = "Turnover (stanje na dan/-35 dana)"
        Me.ceTurnover.Size = New System.Drawing.Size(252, 19)
        Me.ceTurnover.TabIndex = 19
        '
        'ceStock
        '
        Me.ceStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceStock.EnterMoveNextControl = True
        Me.ceStock.Location = New System.Drawing.Point(58, 151)
        Me.ceStock.Name = "ceStock"
        Me.ceStock.Properties.Caption = "Stock (stanje na dan)"
        Me.ceStock.Size = New System.Drawing.Size(252, 19)
        Me.ceStock.TabIndex = 18
        '
        'ceMaterials
        '
        Me.ceMaterials.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceMaterials.EnterMoveNextControl = True
        Me.ceMaterials.Location = New System.Drawing.Point(58, 126)
        Me.ceMaterials.Name = "ceMaterials"
        Me.ceMaterials.Properties.Caption = "Materials"
        Me.ceMaterials.Size = New System.Drawing.Size(252, 19)
        Me.ceMaterials.TabIndex = 17
        '
        'ceWarehouses
        '
        Me.ceWarehouses.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceWarehouses.EnterMoveNextControl = True
        Me.ceWarehouses.Location = New System.Drawing.Point(58, 101)
        Me.ceWarehouses.Name = "ceWarehouses"
        Me.ceWarehouses.Properties.Caption = "Distributors Warehouse"
        Me.ceWarehouses.Size = New System.Drawing.Size(252, 19)
        Me.ceWarehouses.TabIndex = 16
        '
        'ceDelivery
        '
        Me.ceDelivery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceDelivery.EnterMoveNextControl = True
        Me.ceDelivery.Location = New System.Drawing.Point(58, 76)
        Me.ceDelivery.Name = "ceDelivery"
        Me.ceDelivery.Properties.Caption = "Delivery Places"
        Me.ceDelivery.Size = New System.Drawing.Size(252, 19)
        Me.ceDelivery.TabIndex = 15
        '
        'ceCustomers
        '
        Me.ceCustomers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceCustomers.EnterMoveNextControl = True
        Me.ceCustomers.Location = New System.Drawing.Point(58, 51)
        Me.ceCustomers.Name = "ceCustomers"
        Me.ceCustomers.Properties.Caption = "Customers"
        Me.ceCustomers.Size = New System.Drawing.Size(252, 19)
        Me.ceCustomers.TabIndex = 14
        '
        'btrnSendFTP
        '
        Me.btrnSendFTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btrnSendFTP.Appearance.Options.UseTextOptions = True
        Me.btrnSendFTP.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btrnSendFTP.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btrnSendFTP.Location = New System.Drawing.Point(246, 230)
        Me.btrnSendFTP.Name = "btrnSendFTP"
        Me.btrnSendFTP.Size = New System.Drawing.Size(96, 32)
        Me.btrnSendFTP.TabIndex = 11
        Me.btrnSendFTP.Text = "Send FTP"
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(16, 242)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 27, 40, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(101, 20)
        Me.deOdDatuma.TabIndex = 15
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(16, 223)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(58, 13)
        Me.lblOdDatuma.TabIndex = 16
        Me.lblOdDatuma.Text = "Od Datuma:"
        '
        'GKExportSymerex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(380, 421)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.deDatumAnalitike)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKExportSymerex"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Symerex"
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumAnalitike.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumAnalitike.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.ceTurnover.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMaterials.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWarehouses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDelivery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCustomers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents deDatumAnalitike As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btrnSendFTP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceCustomers As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceTurnover As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceStock As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceMaterials As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceWarehouses As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceDelivery As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
End Class
