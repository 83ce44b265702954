Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadniNalogRascjepForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadniNalogRascjepForm))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOL2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_Kolicina2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colKOL3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.deZaDan = New DevExpress.XtraEditors.DateEdit()
        Me.lblZaDan = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_Kolicina2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 82)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_Kolicina2})
        Me.GCC.Size = New System.Drawing.Size(694, 258)
        Me.GCC.TabIndex = 15
        Me.GCC.TabStop = False
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colKOL1, Me.colKOL2, Me.colKOL3, Me.colRMZ_ID, Me.colRMZ_OTAC_ID, Me.colRMZ_DATDOK, Me.colRMZ_DOKPRATECI, Me.colProizvodi, Me.colRMZ_POS_SIFRAOSIGURANJA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.NewItemRowText = "ovdej klik"
        Me.GView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GView.OptionsCustomization.AllowFilter = False
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowViewCaption = True
        Me.GView.ViewCaption = "mehaga"
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 129
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 178
        '
        'colKOL1
        '
        Me.colKOL1.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOL1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOL1.DisplayFormat.FormatString = "n2"
        Me.colKOL1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOL1.FieldName = "KOL1"
        Me.colKOL1.Name = "colKOL1"
        Me.colKOL1.OptionsColumn.AllowEdit = False
        Me.colKOL1.OptionsColumn.AllowFocus = False
        Me.colKOL1.OptionsColumn.ShowInCustomizationForm = False
        Me.colKOL1.Visible = True
        Me.colKOL1.VisibleIndex = 2
        Me.colKOL1.Width = 119
        '
        'colKOL2
        '
        Me.colKOL2.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOL2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOL2.ColumnEdit = Me.REP_Kolicina2
        Me.colKOL2.DisplayFormat.FormatString = "n2"
        Me.colKOL2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOL2.FieldName = "KOL2"
        Me.colKOL2.Name = "colKOL2"
        Me.colKOL2.OptionsColumn.ShowInCustomizationForm = False
        Me.colKOL2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KOL2", "{0:n2}", CType(0D, Decimal))})
        Me.colKOL2.Visible = True
        Me.colKOL2.VisibleIndex = 3
        Me.colKOL2.Width = 110
        '
        'REP_Kolicina2
        '
        Me.REP_Kolicina2.AutoHeight = False
        Me.REP_Kolicina2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_Kolicina2.DisplayFormat.FormatString = "n2"
        Me.REP_Kolicina2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.REP_Kolicina2.EditFormat.FormatString = "n2"
        Me.REP_Kolicina2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.REP_Kolicina2.Mask.EditMask = "n2"
        Me.REP_Kolicina2.Name = "REP_Kolicina2"
        Me.REP_Kolicina2.ValidateOnEnterKey = True
        '
        'colKOL3
        '
        Me.colKOL3.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOL3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOL3.DisplayFormat.FormatString = "n2"
        Me.colKOL3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOL3.FieldName = "KOL3"
        Me.colKOL3.Name = "colKOL3"
        Me.colKOL3.OptionsColumn.AllowEdit = False
        Me.colKOL3.OptionsColumn.AllowFocus = False
        Me.colKOL3.OptionsColumn.ShowInCustomizationForm = False
        Me.colKOL3.Visible = True
        Me.colKOL3.VisibleIndex = 4
        Me.colKOL3.Width = 140
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.ShowInCustomizationForm = False
        '
        'colProizvodi
        '
        Me.colProizvodi.FieldName = "Proizvodi"
        Me.colProizvodi.Name = "colProizvodi"
        Me.colProizvodi.OptionsColumn.AllowEdit = False
        Me.colProizvodi.OptionsColumn.AllowFocus = False
        Me.colProizvodi.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.Caption = "oznaka"
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.ShowInCustomizationForm = False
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
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(720, 76)
        Me.lblTIP.TabIndex = 16
        Me.lblTIP.Text = "jjjjjj"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(642, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 17
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(610, 346)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 18
        Me.btnKreiraj.Text = "kreiRaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 346)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "Izlaz"
        '
        'deZaDan
        '
        Me.deZaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deZaDan.EditValue = Nothing
        Me.deZaDan.EnterMoveNextControl = True
        Me.deZaDan.Location = New System.Drawing.Point(497, 48)
        Me.deZaDan.Name = "deZaDan"
        Me.deZaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deZaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deZaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deZaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deZaDan.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deZaDan.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.deZaDan.Properties.Mask.EditMask = ""
        Me.deZaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deZaDan.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deZaDan.Properties.NullDate = New Date(1939, 7, 7, 17, 12, 12, 0)
        Me.deZaDan.Size = New System.Drawing.Size(139, 20)
        Me.deZaDan.TabIndex = 21
        Me.deZaDan.Visible = False
        '
        'lblZaDan
        '
        Me.lblZaDan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZaDan.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblZaDan.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblZaDan.Location = New System.Drawing.Point(436, 51)
        Me.lblZaDan.Name = "lblZaDan"
        Me.lblZaDan.Size = New System.Drawing.Size(41, 13)
        Me.lblZaDan.TabIndex = 20
        Me.lblZaDan.Text = "lblZaDan"
        Me.lblZaDan.Visible = False
        '
        'RadniNalogRascjepForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(718, 390)
        Me.Controls.Add(Me.deZaDan)
        Me.Controls.Add(Me.lblZaDan)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RadniNalogRascjepForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadniNalogRascjepForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_Kolicina2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOL2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOL3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents REP_Kolicina2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deZaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblZaDan As DevExpress.XtraEditors.LabelControl
End Class
