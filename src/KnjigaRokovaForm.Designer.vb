<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnjigaRokovaForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KnjigaRokovaForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboMjesec = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCFAZ = New DevExpress.XtraGrid.GridControl()
        Me.GVFAZ = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFAZID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAZVDID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSTA = New DevExpress.XtraGrid.GridControl()
        Me.GVSTA = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSTAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTASIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTAJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTAULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStAIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTAROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdModify = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKretanje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cmdDnevnaKontrola = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 119, 0)
        Me.lblTIP.Size = New System.Drawing.Size(942, 67)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "Ovdje vodite evidenciju o svim rokovima za vaše artikle. Odaberite Skladište, Dok" &
    "ument i Stavku da bi imali uvid u rokove po dokumentu."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(878, -3)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 1
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(193, 41)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 15
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 11
        '
        'cboSkladiste
        '
        Me.cboSkladiste.Location = New System.Drawing.Point(12, 41)
        Me.cboSkladiste.Name = "cboSkladiste"
        Me.cboSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSkladiste.Properties.DropDownRows = 15
        Me.cboSkladiste.Properties.NullText = ""
        Me.cboSkladiste.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboSkladiste.Properties.PopupSizeable = False
        Me.cboSkladiste.Properties.PopupWidth = 145
        Me.cboSkladiste.Properties.ShowFooter = False
        Me.cboSkladiste.Properties.ShowHeader = False
        Me.cboSkladiste.Size = New System.Drawing.Size(175, 20)
        Me.cboSkladiste.TabIndex = 10
        '
        'cboMjesec
        '
        Me.cboMjesec.Location = New System.Drawing.Point(374, 41)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Properties.DropDownRows = 13
        Me.cboMjesec.Properties.NullText = ""
        Me.cboMjesec.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMjesec.Properties.PopupSizeable = False
        Me.cboMjesec.Properties.PopupWidth = 145
        Me.cboMjesec.Properties.ShowFooter = False
        Me.cboMjesec.Properties.ShowHeader = False
        Me.cboMjesec.Size = New System.Drawing.Size(175, 20)
        Me.cboMjesec.TabIndex = 12
        '
        'GCFAZ
        '
        Me.GCFAZ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCFAZ.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Location = New System.Drawing.Point(11, 73)
        Me.GCFAZ.MainView = Me.GVFAZ
        Me.GCFAZ.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Name = "GCFAZ"
        Me.GCFAZ.Size = New System.Drawing.Size(405, 577)
        Me.GCFAZ.TabIndex = 2
        Me.GCFAZ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFAZ})
        '
        'GVFAZ
        '
        Me.GVFAZ.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFAZID, Me.colFAZVD, Me.colFAZDOK, Me.colFAZDATDOK, Me.colFAZPARTNER, Me.colFAZVDID})
        Me.GVFAZ.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVFAZ.GridControl = Me.GCFAZ
        Me.GVFAZ.Name = "GVFAZ"
        Me.GVFAZ.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVFAZ.OptionsLayout.StoreAllOptions = True
        Me.GVFAZ.OptionsLayout.StoreAppearance = True
        Me.GVFAZ.OptionsNavigation.UseTabKey = False
        Me.GVFAZ.OptionsView.ShowAutoFilterRow = True
        Me.GVFAZ.OptionsView.ShowGroupPanel = False
        Me.GVFAZ.OptionsView.ShowIndicator = False
        Me.GVFAZ.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFAZID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFAZID
        '
        Me.colFAZID.Caption = "fazid"
        Me.colFAZID.FieldName = "FAZID"
        Me.colFAZID.Name = "colFAZID"
        Me.colFAZID.OptionsColumn.AllowEdit = False
        Me.colFAZID.OptionsColumn.AllowFocus = False
        Me.colFAZID.OptionsColumn.FixedWidth = True
        Me.colFAZID.Width = 40
        '
        'colFAZVD
        '
        Me.colFAZVD.Caption = "vd"
        Me.colFAZVD.FieldName = "FAZVD"
        Me.colFAZVD.Name = "colFAZVD"
        Me.colFAZVD.OptionsColumn.AllowEdit = False
        Me.colFAZVD.OptionsColumn.AllowFocus = False
        Me.colFAZVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colFAZVD.Visible = True
        Me.colFAZVD.VisibleIndex = 0
        Me.colFAZVD.Width = 130
        '
        'colFAZDOK
        '
        Me.colFAZDOK.Caption = "dok"
        Me.colFAZDOK.FieldName = "FAZDOK"
        Me.colFAZDOK.Name = "colFAZDOK"
        Me.colFAZDOK.OptionsColumn.AllowEdit = False
        Me.colFAZDOK.OptionsColumn.AllowFocus = False
        Me.colFAZDOK.Visible = True
        Me.colFAZDOK.VisibleIndex = 1
        Me.colFAZDOK.Width = 83
        '
        'colFAZDATDOK
        '
        Me.colFAZDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colFAZDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAZDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAZDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAZDATDOK.Caption = "datdok"
        Me.colFAZDATDOK.FieldName = "FAZDATDOK"
        Me.colFAZDATDOK.Name = "colFAZDATDOK"
        Me.colFAZDATDOK.OptionsColumn.AllowEdit = False
        Me.colFAZDATDOK.OptionsColumn.AllowFocus = False
        Me.colFAZDATDOK.Visible = True
        Me.colFAZDATDOK.VisibleIndex = 2
        Me.colFAZDATDOK.Width = 58
        '
        'colFAZPARTNER
        '
        Me.colFAZPARTNER.Caption = "partner"
        Me.colFAZPARTNER.FieldName = "FAZPARTNER"
        Me.colFAZPARTNER.Name = "colFAZPARTNER"
        Me.colFAZPARTNER.OptionsColumn.AllowEdit = False
        Me.colFAZPARTNER.OptionsColumn.AllowFocus = False
        Me.colFAZPARTNER.Visible = True
        Me.colFAZPARTNER.VisibleIndex = 3
        Me.colFAZPARTNER.Width = 120
        '
        'colFAZVDID
        '
        Me.colFAZVDID.Caption = "vdID"
        Me.colFAZVDID.FieldName = "FAZVDID"
        Me.colFAZVDID.Name = "colFAZVDID"
        Me.colFAZVDID.OptionsColumn.AllowEdit = False
        Me.colFAZVDID.OptionsColumn.AllowFocus = False
        Me.colFAZVDID.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCSTA
        '
        Me.GCSTA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSTA.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCSTA.Location = New System.Drawing.Point(420, 73)
        Me.GCSTA.MainView = Me.GVSTA
        Me.GCSTA.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCSTA.Name = "GCSTA"
        Me.GCSTA.Size = New System.Drawing.Size(513, 539)
        Me.GCSTA.TabIndex = 13
        Me.GCSTA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSTA})
        '
        'GVSTA
        '
        Me.GVSTA.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSTAID, Me.colSTASIFRA, Me.colSTANAZIV, Me.colSTAJM, Me.colSTAULAZ, Me.colStAIZLAZ, Me.colSTAROK})
        Me.GVSTA.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVSTA.GridControl = Me.GCSTA
        Me.GVSTA.Name = "GVSTA"
        Me.GVSTA.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSTA.OptionsLayout.StoreAllOptions = True
        Me.GVSTA.OptionsLayout.StoreAppearance = True
        Me.GVSTA.OptionsNavigation.UseTabKey = False
        Me.GVSTA.OptionsView.ShowAutoFilterRow = True
        Me.GVSTA.OptionsView.ShowGroupPanel = False
        Me.GVSTA.OptionsView.ShowIndicator = False
        Me.GVSTA.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSTAID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSTAID
        '
        Me.colSTAID.Caption = "staid"
        Me.colSTAID.FieldName = "STAID"
        Me.colSTAID.Name = "colSTAID"
        Me.colSTAID.OptionsColumn.AllowEdit = False
        Me.colSTAID.OptionsColumn.AllowFocus = False
        Me.colSTAID.OptionsColumn.FixedWidth = True
        Me.colSTAID.Width = 40
        '
        'colSTASIFRA
        '
        Me.colSTASIFRA.Caption = "sifra"
        Me.colSTASIFRA.FieldName = "STASIFRA"
        Me.colSTASIFRA.Name = "colSTASIFRA"
        Me.colSTASIFRA.OptionsColumn.AllowEdit = False
        Me.colSTASIFRA.OptionsColumn.AllowFocus = False
        Me.colSTASIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTASIFRA.Visible = True
        Me.colSTASIFRA.VisibleIndex = 0
        Me.colSTASIFRA.Width = 90
        '
        'colSTANAZIV
        '
        Me.colSTANAZIV.Caption = "naziv"
        Me.colSTANAZIV.FieldName = "STANAZIV"
        Me.colSTANAZIV.Name = "colSTANAZIV"
        Me.colSTANAZIV.OptionsColumn.AllowEdit = False
        Me.colSTANAZIV.OptionsColumn.AllowFocus = False
        Me.colSTANAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSTANAZIV.Visible = True
        Me.colSTANAZIV.VisibleIndex = 1
        Me.colSTANAZIV.Width = 140
        '
        'colSTAJM
        '
        Me.colSTAJM.AppearanceCell.Options.UseTextOptions = True
        Me.colSTAJM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTAJM.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTAJM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTAJM.Caption = "jm"
        Me.colSTAJM.FieldName = "STAJM"
        Me.colSTAJM.Name = "colSTAJM"
        Me.colSTAJM.OptionsColumn.AllowEdit = False
        Me.colSTAJM.OptionsColumn.AllowFocus = False
        Me.colSTAJM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTAJM.Visible = True
        Me.colSTAJM.VisibleIndex = 2
        Me.colSTAJM.Width = 60
        '
        'colSTAULAZ
        '
        Me.colSTAULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colSTAULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTAULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTAULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTAULAZ.Caption = "ulaz"
        Me.colSTAULAZ.DisplayFormat.FormatString = "n2"
        Me.colSTAULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTAULAZ.FieldName = "STAULAZ"
        Me.colSTAULAZ.Name = "colSTAULAZ"
        Me.colSTAULAZ.OptionsColumn.AllowEdit = False
        Me.colSTAULAZ.OptionsColumn.AllowFocus = False
        Me.colSTAULAZ.OptionsColumn.ShowInCustomizationForm = False
        Me.colSTAULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTAULAZ.Visible = True
        Me.colSTAULAZ.VisibleIndex = 3
        Me.colSTAULAZ.Width = 110
        '
        'colStAIZLAZ
        '
        Me.colStAIZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colStAIZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStAIZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colStAIZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStAIZLAZ.Caption = "izlaz"
        Me.colStAIZLAZ.DisplayFormat.FormatString = "n2"
        Me.colStAIZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStAIZLAZ.FieldName = "STAIZLAZ"
        Me.colStAIZLAZ.Name = "colStAIZLAZ"
        Me.colStAIZLAZ.OptionsColumn.AllowEdit = False
        Me.colStAIZLAZ.OptionsColumn.AllowFocus = False
        Me.colStAIZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colStAIZLAZ.Visible = True
        Me.colStAIZLAZ.VisibleIndex = 4
        Me.colStAIZLAZ.Width = 110
        '
        'colSTAROK
        '
        Me.colSTAROK.AppearanceCell.Options.UseTextOptions = True
        Me.colSTAROK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTAROK.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTAROK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTAROK.Caption = "rok"
        Me.colSTAROK.FieldName = "STAROK"
        Me.colSTAROK.Name = "colSTAROK"
        Me.colSTAROK.OptionsColumn.AllowEdit = False
        Me.colSTAROK.OptionsColumn.AllowFocus = False
        Me.colSTAROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTAROK.Visible = True
        Me.colSTAROK.VisibleIndex = 5
        '
        'cmdModify
        '
        Me.cmdModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModify.Location = New System.Drawing.Point(838, 618)
        Me.cmdModify.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdModify.Name = "cmdModify"
        Me.cmdModify.Size = New System.Drawing.Size(95, 32)
        Me.cmdModify.TabIndex = 16
        Me.cmdModify.Text = "modify"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(851, 42)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 9
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 17
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(420, 618)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 18
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnKretanje
        '
        Me.btnKretanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKretanje.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKretanje.Location = New System.Drawing.Point(519, 618)
        Me.btnKretanje.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnKretanje.Name = "btnKretanje"
        Me.btnKretanje.Size = New System.Drawing.Size(100, 32)
        Me.btnKretanje.TabIndex = 19
        Me.btnKretanje.Text = "Kretanje Rokova"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(623, 618)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 32)
        Me.btnPrint.TabIndex = 23
        Me.btnPrint.Text = "btnPrint"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSTA
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'cmdDnevnaKontrola
        '
        Me.cmdDnevnaKontrola.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDnevnaKontrola.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDnevnaKontrola.Location = New System.Drawing.Point(722, 618)
        Me.cmdDnevnaKontrola.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdDnevnaKontrola.Name = "cmdDnevnaKontrola"
        Me.cmdDnevnaKontrola.Size = New System.Drawing.Size(100, 32)
        Me.cmdDnevnaKontrola.TabIndex = 24
        Me.cmdDnevnaKontrola.Text = "Dnevna Kontrola"
        '
        'KnjigaRokovaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(944, 662)
        Me.Controls.Add(Me.cmdDnevnaKontrola)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnKretanje)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.cmdModify)
        Me.Controls.Add(Me.GCSTA)
        Me.Controls.Add(Me.GCFAZ)
        Me.Controls.Add(Me.cboMjesec)
        Me.Controls.Add(Me.cboSkladiste)
        Me.Controls.Add(Me.cboGodina)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(740, 540)
        Me.Name = "KnjigaRokovaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ovdje vodite evidenciju o svim rokovima za vaše artikle. Odaberite Skladište, Dok" &
    "ument i Stavku da bi imali uvod u rokove po dokumentu."
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboMjesec As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GCFAZ As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVFAZ As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFAZID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAZVDID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSTA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSTA As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSTAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTASIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTANAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTAJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTAULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdModify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colStAIZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSTAROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKretanje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cmdDnevnaKontrola As DevExpress.XtraEditors.SimpleButton
End Class
