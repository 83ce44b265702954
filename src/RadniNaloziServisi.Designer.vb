Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadniNaloziServisi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadniNaloziServisi))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.lblTip2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladistaNa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.deZaDan = New DevExpress.XtraEditors.DateEdit()
        Me.lblZaDan = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cePoPredracunima = New DevExpress.XtraEditors.CheckEdit()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoPredracunima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(8, 4, 0, 0)
        Me.lblTIP.Size = New System.Drawing.Size(908, 72)
        Me.lblTIP.TabIndex = 5
        Me.lblTIP.Text = "lblTip"
        '
        'lblTip2
        '
        Me.lblTip2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTip2.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTip2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip2.Location = New System.Drawing.Point(0, 19)
        Me.lblTip2.Name = "lblTip2"
        Me.lblTip2.Padding = New System.Windows.Forms.Padding(12, 2, 6, 0)
        Me.lblTip2.Size = New System.Drawing.Size(838, 53)
        Me.lblTip2.TabIndex = 1
        Me.lblTip2.Text = "lblTip2"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(844, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(795, 425)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 30)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "btnCancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(691, 425)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(98, 30)
        Me.btnNext.TabIndex = 6
        Me.btnNext.Text = "btnNext"
        '
        'LookUpSkladistaNa
        '
        Me.LookUpSkladistaNa.EnterMoveNextControl = True
        Me.LookUpSkladistaNa.Location = New System.Drawing.Point(104, 78)
        Me.LookUpSkladistaNa.Name = "LookUpSkladistaNa"
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladistaNa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladistaNa.Properties.DropDownRows = 10
        Me.LookUpSkladistaNa.Properties.NullText = ""
        Me.LookUpSkladistaNa.Properties.ShowFooter = False
        Me.LookUpSkladistaNa.Properties.ShowHeader = False
        Me.LookUpSkladistaNa.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladistaNa.TabIndex = 1
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(13, 81)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 0
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'deZaDan
        '
        Me.deZaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deZaDan.EditValue = Nothing
        Me.deZaDan.EnterMoveNextControl = True
        Me.deZaDan.Location = New System.Drawing.Point(754, 101)
        Me.deZaDan.Name = "deZaDan"
        Me.deZaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deZaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deZaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deZaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deZaDan.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deZaDan.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deZaDan.Properties.Mask.EditMask = ""
        Me.deZaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deZaDan.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deZaDan.Properties.NullDate = New Date(1939, 7, 7, 17, 12, 12, 0)
        Me.deZaDan.Size = New System.Drawing.Size(139, 20)
        Me.deZaDan.TabIndex = 3
        '
        'lblZaDan
        '
        Me.lblZaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZaDan.Location = New System.Drawing.Point(693, 104)
        Me.lblZaDan.Name = "lblZaDan"
        Me.lblZaDan.Size = New System.Drawing.Size(41, 13)
        Me.lblZaDan.TabIndex = 2
        Me.lblZaDan.Text = "lblZaDan"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 104)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(675, 351)
        Me.GControl.TabIndex = 8
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_ID, Me.colRMZ_OBRJED, Me.colRMZ_SKLADISTE, Me.colRMZ_PodVD})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        Me.colRMZ_DOK.Width = 101
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 1
        Me.colRMZ_DATDOK.Width = 98
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 2
        Me.colRMZ_PARTNER.Width = 80
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 3
        Me.colPARTNERNAZIV.Width = 200
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 4
        Me.colRMZ_OBRJED.Width = 100
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsColumn.ShowInCustomizationForm = False
        '
        'cePoPredracunima
        '
        Me.cePoPredracunima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePoPredracunima.EnterMoveNextControl = True
        Me.cePoPredracunima.Location = New System.Drawing.Point(691, 297)
        Me.cePoPredracunima.Name = "cePoPredracunima"
        Me.cePoPredracunima.Properties.Caption = "cePoPredracunima"
        Me.cePoPredracunima.Size = New System.Drawing.Size(202, 19)
        Me.cePoPredracunima.TabIndex = 4
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(693, 322)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "zbirno"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "po kupcima"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "pojedinacno")})
        Me.rgVrsta.Size = New System.Drawing.Size(200, 97)
        Me.rgVrsta.TabIndex = 5
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.Visible = True
        Me.colRMZ_PodVD.VisibleIndex = 5
        Me.colRMZ_PodVD.Width = 94
        '
        'RadniNaloziServisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(905, 467)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.cePoPredracunima)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.deZaDan)
        Me.Controls.Add(Me.lblZaDan)
        Me.Controls.Add(Me.LookUpSkladistaNa)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTip2)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(820, 500)
        Me.Name = "RadniNaloziServisi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadniNaloziServisi"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoPredracunima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTip2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSkladistaNa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deZaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblZaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cePoPredracunima As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colRMZ_PodVD As DevExpress.XtraGrid.Columns.GridColumn
End Class
