Imports LineWin
Partial Class KontaBudzetForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KontaBudzetForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObrJed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colR12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboGodina = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PNL = New DevExpress.XtraEditors.PanelControl()
        Me.cmdRaporediRebalans = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRaporediBudget = New DevExpress.XtraEditors.SimpleButton()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.txtTT = New DevExpress.XtraEditors.TextEdit()
        Me.txt12 = New DevExpress.XtraEditors.TextEdit()
        Me.txt11 = New DevExpress.XtraEditors.TextEdit()
        Me.txt10 = New DevExpress.XtraEditors.TextEdit()
        Me.txt09 = New DevExpress.XtraEditors.TextEdit()
        Me.txt08 = New DevExpress.XtraEditors.TextEdit()
        Me.txt07 = New DevExpress.XtraEditors.TextEdit()
        Me.txt06 = New DevExpress.XtraEditors.TextEdit()
        Me.txt05 = New DevExpress.XtraEditors.TextEdit()
        Me.txt04 = New DevExpress.XtraEditors.TextEdit()
        Me.txt03 = New DevExpress.XtraEditors.TextEdit()
        Me.txt02 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUkupno2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTR = New DevExpress.XtraEditors.TextEdit()
        Me.txtTB = New DevExpress.XtraEditors.TextEdit()
        Me.lblUkupno = New DevExpress.XtraEditors.LabelControl()
        Me.lblRebalans = New DevExpress.XtraEditors.LabelControl()
        Me.lblBudget = New DevExpress.XtraEditors.LabelControl()
        Me.txt01 = New DevExpress.XtraEditors.TextEdit()
        Me.ceR12 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB12 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR11 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB11 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR10 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB10 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR09 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl09 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB09 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR08 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl08 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB08 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR07 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl07 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB07 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR06 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl06 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB06 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR05 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl05 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB05 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR04 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl04 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB04 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR03 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl03 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB03 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR02 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl02 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB02 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceR01 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbl01 = New DevExpress.XtraEditors.LabelControl()
        Me.ceB01 = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL.SuspendLayout()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceR01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceB01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(772, 68)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kontn" & _
    "i plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(691, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(664, 41)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 16
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 70)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(641, 427)
        Me.GControl.TabIndex = 17
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colKonto, Me.colOpis, Me.colObrJed, Me.colB01, Me.colR01, Me.colB02, Me.colR02, Me.colB03, Me.colR03, Me.colB04, Me.colR04, Me.colB05, Me.colR05, Me.colB06, Me.colR06, Me.colB07, Me.colR07, Me.colB08, Me.colR08, Me.colB09, Me.colR09, Me.colB10, Me.colR10, Me.colB11, Me.colR11, Me.colB12, Me.colR12, Me.colTB, Me.colTR, Me.colTT})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ColumnAutoWidth = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.Caption = "id"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colID.Width = 81
        '
        'colKonto
        '
        Me.colKonto.Caption = "konto"
        Me.colKonto.FieldName = "KONTO"
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowEdit = False
        Me.colKonto.OptionsColumn.AllowFocus = False
        Me.colKonto.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKonto.Visible = True
        Me.colKonto.VisibleIndex = 0
        Me.colKonto.Width = 80
        '
        'colOpis
        '
        Me.colOpis.Caption = "opis"
        Me.colOpis.FieldName = "Opis"
        Me.colOpis.Name = "colOpis"
        Me.colOpis.OptionsColumn.AllowEdit = False
        Me.colOpis.OptionsColumn.AllowFocus = False
        Me.colOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOpis.Visible = True
        Me.colOpis.VisibleIndex = 1
        Me.colOpis.Width = 120
        '
        'colObrJed
        '
        Me.colObrJed.FieldName = "OBRJED"
        Me.colObrJed.Name = "colObrJed"
        Me.colObrJed.OptionsColumn.AllowEdit = False
        Me.colObrJed.OptionsColumn.AllowFocus = False
        Me.colObrJed.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colObrJed.Visible = True
        Me.colObrJed.VisibleIndex = 2
        '
        'colB01
        '
        Me.colB01.AppearanceCell.Options.UseTextOptions = True
        Me.colB01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB01.AppearanceHeader.Options.UseTextOptions = True
        Me.colB01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB01.Caption = "b01"
        Me.colB01.DisplayFormat.FormatString = "n2"
        Me.colB01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB01.FieldName = "B01"
        Me.colB01.Name = "colB01"
        Me.colB01.OptionsColumn.AllowEdit = False
        Me.colB01.OptionsColumn.AllowFocus = False
        Me.colB01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB01.Visible = True
        Me.colB01.VisibleIndex = 3
        '
        'colR01
        '
        Me.colR01.AppearanceCell.Options.UseTextOptions = True
        Me.colR01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR01.AppearanceHeader.Options.UseTextOptions = True
        Me.colR01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR01.Caption = "r01"
        Me.colR01.DisplayFormat.FormatString = "n2"
        Me.colR01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR01.FieldName = "R01"
        Me.colR01.Name = "colR01"
        Me.colR01.OptionsColumn.AllowEdit = False
        Me.colR01.OptionsColumn.AllowFocus = False
        Me.colR01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR01.Visible = True
        Me.colR01.VisibleIndex = 4
        '
        'colB02
        '
        Me.colB02.AppearanceCell.Options.UseTextOptions = True
        Me.colB02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB02.AppearanceHeader.Options.UseTextOptions = True
        Me.colB02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB02.Caption = "b02"
        Me.colB02.DisplayFormat.FormatString = "n2"
        Me.colB02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB02.FieldName = "B02"
        Me.colB02.Name = "colB02"
        Me.colB02.OptionsColumn.AllowEdit = False
        Me.colB02.OptionsColumn.AllowFocus = False
        Me.colB02.OptionsColumn.ShowInCustomizationForm = False
        Me.colB02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB02.Visible = True
        Me.colB02.VisibleIndex = 5
        '
        'colR02
        '
        Me.colR02.AppearanceCell.Options.UseTextOptions = True
        Me.colR02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR02.AppearanceHeader.Options.UseTextOptions = True
        Me.colR02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR02.Caption = "r02"
        Me.colR02.DisplayFormat.FormatString = "n2"
        Me.colR02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR02.FieldName = "R02"
        Me.colR02.Name = "colR02"
        Me.colR02.OptionsColumn.AllowEdit = False
        Me.colR02.OptionsColumn.AllowFocus = False
        Me.colR02.OptionsColumn.ShowInCustomizationForm = False
        Me.colR02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR02.Visible = True
        Me.colR02.VisibleIndex = 6
        '
        'colB03
        '
        Me.colB03.AppearanceCell.Options.UseTextOptions = True
        Me.colB03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB03.AppearanceHeader.Options.UseTextOptions = True
        Me.colB03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB03.Caption = "b03"
        Me.colB03.DisplayFormat.FormatString = "n2"
        Me.colB03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB03.FieldName = "B03"
        Me.colB03.Name = "colB03"
        Me.colB03.OptionsColumn.AllowEdit = False
        Me.colB03.OptionsColumn.AllowFocus = False
        Me.colB03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB03.Visible = True
        Me.colB03.VisibleIndex = 7
        '
        'colR03
        '
        Me.colR03.AppearanceCell.Options.UseTextOptions = True
        Me.colR03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR03.AppearanceHeader.Options.UseTextOptions = True
        Me.colR03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR03.Caption = "r03"
        Me.colR03.DisplayFormat.FormatString = "n2"
        Me.colR03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR03.FieldName = "R03"
        Me.colR03.Name = "colR03"
        Me.colR03.OptionsColumn.AllowEdit = False
        Me.colR03.OptionsColumn.AllowFocus = False
        Me.colR03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR03.Visible = True
        Me.colR03.VisibleIndex = 8
        '
        'colB04
        '
        Me.colB04.AppearanceCell.Options.UseTextOptions = True
        Me.colB04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB04.AppearanceHeader.Options.UseTextOptions = True
        Me.colB04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB04.Caption = "b04"
        Me.colB04.DisplayFormat.FormatString = "n2"
        Me.colB04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB04.FieldName = "B04"
        Me.colB04.Name = "colB04"
        Me.colB04.OptionsColumn.AllowEdit = False
        Me.colB04.OptionsColumn.AllowFocus = False
        Me.colB04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB04.Visible = True
        Me.colB04.VisibleIndex = 9
        '
        'colR04
        '
        Me.colR04.AppearanceCell.Options.UseTextOptions = True
        Me.colR04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR04.AppearanceHeader.Options.UseTextOptions = True
        Me.colR04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR04.Caption = "r04"
        Me.colR04.DisplayFormat.FormatString = "n2"
        Me.colR04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR04.FieldName = "R04"
        Me.colR04.Name = "colR04"
        Me.colR04.OptionsColumn.AllowEdit = False
        Me.colR04.OptionsColumn.AllowFocus = False
        Me.colR04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR04.Visible = True
        Me.colR04.VisibleIndex = 10
        '
        'colB05
        '
        Me.colB05.AppearanceCell.Options.UseTextOptions = True
        Me.colB05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB05.AppearanceHeader.Options.UseTextOptions = True
        Me.colB05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB05.Caption = "b05"
        Me.colB05.DisplayFormat.FormatString = "n2"
        Me.colB05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB05.FieldName = "B05"
        Me.colB05.Name = "colB05"
        Me.colB05.OptionsColumn.AllowEdit = False
        Me.colB05.OptionsColumn.AllowFocus = False
        Me.colB05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB05.Visible = True
        Me.colB05.VisibleIndex = 11
        '
        'colR05
        '
        Me.colR05.AppearanceCell.Options.UseTextOptions = True
        Me.colR05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR05.AppearanceHeader.Options.UseTextOptions = True
        Me.colR05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR05.Caption = "r05"
        Me.colR05.DisplayFormat.FormatString = "n2"
        Me.colR05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR05.FieldName = "R05"
        Me.colR05.Name = "colR05"
        Me.colR05.OptionsColumn.AllowEdit = False
        Me.colR05.OptionsColumn.AllowFocus = False
        Me.colR05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR05.Visible = True
        Me.colR05.VisibleIndex = 12
        '
        'colB06
        '
        Me.colB06.AppearanceCell.Options.UseTextOptions = True
        Me.colB06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB06.AppearanceHeader.Options.UseTextOptions = True
        Me.colB06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB06.Caption = "b06"
        Me.colB06.DisplayFormat.FormatString = "n2"
        Me.colB06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB06.FieldName = "B06"
        Me.colB06.Name = "colB06"
        Me.colB06.OptionsColumn.AllowEdit = False
        Me.colB06.OptionsColumn.AllowFocus = False
        Me.colB06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB06.Visible = True
        Me.colB06.VisibleIndex = 13
        '
        'colR06
        '
        Me.colR06.AppearanceCell.Options.UseTextOptions = True
        Me.colR06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR06.AppearanceHeader.Options.UseTextOptions = True
        Me.colR06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR06.Caption = "r06"
        Me.colR06.DisplayFormat.FormatString = "n2"
        Me.colR06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR06.FieldName = "R06"
        Me.colR06.Name = "colR06"
        Me.colR06.OptionsColumn.AllowEdit = False
        Me.colR06.OptionsColumn.AllowFocus = False
        Me.colR06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR06.Visible = True
        Me.colR06.VisibleIndex = 14
        '
        'colB07
        '
        Me.colB07.AppearanceCell.Options.UseTextOptions = True
        Me.colB07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB07.AppearanceHeader.Options.UseTextOptions = True
        Me.colB07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB07.Caption = "b07"
        Me.colB07.DisplayFormat.FormatString = "n2"
        Me.colB07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB07.FieldName = "B07"
        Me.colB07.Name = "colB07"
        Me.colB07.OptionsColumn.AllowEdit = False
        Me.colB07.OptionsColumn.AllowFocus = False
        Me.colB07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB07.Visible = True
        Me.colB07.VisibleIndex = 15
        '
        'colR07
        '
        Me.colR07.AppearanceCell.Options.UseTextOptions = True
        Me.colR07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR07.AppearanceHeader.Options.UseTextOptions = True
        Me.colR07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR07.Caption = "r07"
        Me.colR07.DisplayFormat.FormatString = "n2"
        Me.colR07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR07.FieldName = "R07"
        Me.colR07.Name = "colR07"
        Me.colR07.OptionsColumn.AllowEdit = False
        Me.colR07.OptionsColumn.AllowFocus = False
        Me.colR07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR07.Visible = True
        Me.colR07.VisibleIndex = 16
        '
        'colB08
        '
        Me.colB08.AppearanceCell.Options.UseTextOptions = True
        Me.colB08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB08.AppearanceHeader.Options.UseTextOptions = True
        Me.colB08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB08.Caption = "b08"
        Me.colB08.DisplayFormat.FormatString = "n2"
        Me.colB08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB08.FieldName = "B08"
        Me.colB08.Name = "colB08"
        Me.colB08.OptionsColumn.AllowEdit = False
        Me.colB08.OptionsColumn.AllowFocus = False
        Me.colB08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB08.Visible = True
        Me.colB08.VisibleIndex = 17
        '
        'colR08
        '
        Me.colR08.AppearanceCell.Options.UseTextOptions = True
        Me.colR08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR08.AppearanceHeader.Options.UseTextOptions = True
        Me.colR08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR08.Caption = "r08"
        Me.colR08.DisplayFormat.FormatString = "n2"
        Me.colR08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR08.FieldName = "R08"
        Me.colR08.Name = "colR08"
        Me.colR08.OptionsColumn.AllowEdit = False
        Me.colR08.OptionsColumn.AllowFocus = False
        Me.colR08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR08.Visible = True
        Me.colR08.VisibleIndex = 18
        '
        'colB09
        '
        Me.colB09.AppearanceCell.Options.UseTextOptions = True
        Me.colB09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB09.AppearanceHeader.Options.UseTextOptions = True
        Me.colB09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB09.Caption = "b09"
        Me.colB09.DisplayFormat.FormatString = "n2"
        Me.colB09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB09.FieldName = "B09"
        Me.colB09.Name = "colB09"
        Me.colB09.OptionsColumn.AllowEdit = False
        Me.colB09.OptionsColumn.AllowFocus = False
        Me.colB09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB09.Visible = True
        Me.colB09.VisibleIndex = 19
        '
        'colR09
        '
        Me.colR09.AppearanceCell.Options.UseTextOptions = True
        Me.colR09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR09.AppearanceHeader.Options.UseTextOptions = True
        Me.colR09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR09.Caption = "r09"
        Me.colR09.DisplayFormat.FormatString = "n2"
        Me.colR09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR09.FieldName = "R09"
        Me.colR09.Name = "colR09"
        Me.colR09.OptionsColumn.AllowEdit = False
        Me.colR09.OptionsColumn.AllowFocus = False
        Me.colR09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR09.Visible = True
        Me.colR09.VisibleIndex = 20
        '
        'colB10
        '
        Me.colB10.AppearanceCell.Options.UseTextOptions = True
        Me.colB10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB10.AppearanceHeader.Options.UseTextOptions = True
        Me.colB10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB10.Caption = "b10"
        Me.colB10.DisplayFormat.FormatString = "n2"
        Me.colB10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB10.FieldName = "B10"
        Me.colB10.Name = "colB10"
        Me.colB10.OptionsColumn.AllowEdit = False
        Me.colB10.OptionsColumn.AllowFocus = False
        Me.colB10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB10.Visible = True
        Me.colB10.VisibleIndex = 21
        '
        'colR10
        '
        Me.colR10.AppearanceCell.Options.UseTextOptions = True
        Me.colR10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR10.AppearanceHeader.Options.UseTextOptions = True
        Me.colR10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR10.Caption = "r10"
        Me.colR10.DisplayFormat.FormatString = "n2"
        Me.colR10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR10.FieldName = "R10"
        Me.colR10.Name = "colR10"
        Me.colR10.OptionsColumn.AllowEdit = False
        Me.colR10.OptionsColumn.AllowFocus = False
        Me.colR10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR10.Visible = True
        Me.colR10.VisibleIndex = 22
        '
        'colB11
        '
        Me.colB11.AppearanceCell.Options.UseTextOptions = True
        Me.colB11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB11.AppearanceHeader.Options.UseTextOptions = True
        Me.colB11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB11.Caption = "b11"
        Me.colB11.DisplayFormat.FormatString = "n2"
        Me.colB11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB11.FieldName = "B11"
        Me.colB11.Name = "colB11"
        Me.colB11.OptionsColumn.AllowEdit = False
        Me.colB11.OptionsColumn.AllowFocus = False
        Me.colB11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB11.Visible = True
        Me.colB11.VisibleIndex = 23
        '
        'colR11
        '
        Me.colR11.AppearanceCell.Options.UseTextOptions = True
        Me.colR11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR11.AppearanceHeader.Options.UseTextOptions = True
        Me.colR11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR11.Caption = "r11"
        Me.colR11.DisplayFormat.FormatString = "n2"
        Me.colR11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR11.FieldName = "R11"
        Me.colR11.Name = "colR11"
        Me.colR11.OptionsColumn.AllowEdit = False
        Me.colR11.OptionsColumn.AllowFocus = False
        Me.colR11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR11.Visible = True
        Me.colR11.VisibleIndex = 24
        '
        'colB12
        '
        Me.colB12.AppearanceCell.Options.UseTextOptions = True
        Me.colB12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB12.AppearanceHeader.Options.UseTextOptions = True
        Me.colB12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB12.Caption = "b12"
        Me.colB12.DisplayFormat.FormatString = "n2"
        Me.colB12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB12.FieldName = "B12"
        Me.colB12.Name = "colB12"
        Me.colB12.OptionsColumn.AllowEdit = False
        Me.colB12.OptionsColumn.AllowFocus = False
        Me.colB12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colB12.Visible = True
        Me.colB12.VisibleIndex = 25
        '
        'colR12
        '
        Me.colR12.AppearanceCell.Options.UseTextOptions = True
        Me.colR12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR12.AppearanceHeader.Options.UseTextOptions = True
        Me.colR12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colR12.Caption = "r12"
        Me.colR12.DisplayFormat.FormatString = "n2"
        Me.colR12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR12.FieldName = "R12"
        Me.colR12.Name = "colR12"
        Me.colR12.OptionsColumn.AllowEdit = False
        Me.colR12.OptionsColumn.AllowFocus = False
        Me.colR12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colR12.Visible = True
        Me.colR12.VisibleIndex = 26
        '
        'colTB
        '
        Me.colTB.AppearanceCell.Options.UseTextOptions = True
        Me.colTB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTB.AppearanceHeader.Options.UseTextOptions = True
        Me.colTB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTB.Caption = "tb"
        Me.colTB.DisplayFormat.FormatString = "n2"
        Me.colTB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTB.FieldName = "TB"
        Me.colTB.Name = "colTB"
        Me.colTB.OptionsColumn.AllowEdit = False
        Me.colTB.OptionsColumn.AllowFocus = False
        Me.colTB.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colTB.Visible = True
        Me.colTB.VisibleIndex = 27
        '
        'colTR
        '
        Me.colTR.AppearanceCell.Options.UseTextOptions = True
        Me.colTR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTR.AppearanceHeader.Options.UseTextOptions = True
        Me.colTR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTR.Caption = "tr"
        Me.colTR.DisplayFormat.FormatString = "n2"
        Me.colTR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTR.FieldName = "TR"
        Me.colTR.Name = "colTR"
        Me.colTR.OptionsColumn.AllowEdit = False
        Me.colTR.OptionsColumn.AllowFocus = False
        Me.colTR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colTR.Visible = True
        Me.colTR.VisibleIndex = 28
        '
        'colTT
        '
        Me.colTT.AppearanceCell.Options.UseTextOptions = True
        Me.colTT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTT.AppearanceHeader.Options.UseTextOptions = True
        Me.colTT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTT.Caption = "tt"
        Me.colTT.DisplayFormat.FormatString = "n2"
        Me.colTT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTT.FieldName = "TT"
        Me.colTT.Name = "colTT"
        Me.colTT.OptionsColumn.AllowEdit = False
        Me.colTT.OptionsColumn.AllowFocus = False
        Me.colTT.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colTT.Visible = True
        Me.colTT.VisibleIndex = 29
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(659, 465)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 22
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(659, 425)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 21
        Me.btnPrintaj.Text = "print"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(659, 387)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 20
        Me.btnBrisi.Text = "briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(659, 349)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 19
        Me.btnIzmjeni.Text = "izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(659, 311)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 18
        Me.btnNovi.Text = "novi"
        '
        'cboGodina
        '
        Me.cboGodina.EnterMoveNextControl = True
        Me.cboGodina.Location = New System.Drawing.Point(12, 44)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 16
        Me.cboGodina.Properties.ImmediatePopup = True
        Me.cboGodina.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboGodina.Size = New System.Drawing.Size(147, 20)
        Me.cboGodina.TabIndex = 25
        '
        'PNL
        '
        Me.PNL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PNL.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PNL.Controls.Add(Me.cmdRaporediRebalans)
        Me.PNL.Controls.Add(Me.cmdRaporediBudget)
        Me.PNL.Controls.Add(Me.lbnObrJed)
        Me.PNL.Controls.Add(Me.lblObrJed)
        Me.PNL.Controls.Add(Me.txtObrJed)
        Me.PNL.Controls.Add(Me.lblGodina)
        Me.PNL.Controls.Add(Me.txtTT)
        Me.PNL.Controls.Add(Me.txt12)
        Me.PNL.Controls.Add(Me.txt11)
        Me.PNL.Controls.Add(Me.txt10)
        Me.PNL.Controls.Add(Me.txt09)
        Me.PNL.Controls.Add(Me.txt08)
        Me.PNL.Controls.Add(Me.txt07)
        Me.PNL.Controls.Add(Me.txt06)
        Me.PNL.Controls.Add(Me.txt05)
        Me.PNL.Controls.Add(Me.txt04)
        Me.PNL.Controls.Add(Me.txt03)
        Me.PNL.Controls.Add(Me.txt02)
        Me.PNL.Controls.Add(Me.lblUkupno2)
        Me.PNL.Controls.Add(Me.txtTR)
        Me.PNL.Controls.Add(Me.txtTB)
        Me.PNL.Controls.Add(Me.lblUkupno)
        Me.PNL.Controls.Add(Me.lblRebalans)
        Me.PNL.Controls.Add(Me.lblBudget)
        Me.PNL.Controls.Add(Me.txt01)
        Me.PNL.Controls.Add(Me.ceR12)
        Me.PNL.Controls.Add(Me.lbl12)
        Me.PNL.Controls.Add(Me.ceB12)
        Me.PNL.Controls.Add(Me.ceR11)
        Me.PNL.Controls.Add(Me.lbl11)
        Me.PNL.Controls.Add(Me.ceB11)
        Me.PNL.Controls.Add(Me.ceR10)
        Me.PNL.Controls.Add(Me.lbl10)
        Me.PNL.Controls.Add(Me.ceB10)
        Me.PNL.Controls.Add(Me.ceR09)
        Me.PNL.Controls.Add(Me.lbl09)
        Me.PNL.Controls.Add(Me.ceB09)
        Me.PNL.Controls.Add(Me.ceR08)
        Me.PNL.Controls.Add(Me.lbl08)
        Me.PNL.Controls.Add(Me.ceB08)
        Me.PNL.Controls.Add(Me.ceR07)
        Me.PNL.Controls.Add(Me.lbl07)
        Me.PNL.Controls.Add(Me.ceB07)
        Me.PNL.Controls.Add(Me.ceR06)
        Me.PNL.Controls.Add(Me.lbl06)
        Me.PNL.Controls.Add(Me.ceB06)
        Me.PNL.Controls.Add(Me.ceR05)
        Me.PNL.Controls.Add(Me.lbl05)
        Me.PNL.Controls.Add(Me.ceB05)
        Me.PNL.Controls.Add(Me.ceR04)
        Me.PNL.Controls.Add(Me.lbl04)
        Me.PNL.Controls.Add(Me.ceB04)
        Me.PNL.Controls.Add(Me.ceR03)
        Me.PNL.Controls.Add(Me.lbl03)
        Me.PNL.Controls.Add(Me.ceB03)
        Me.PNL.Controls.Add(Me.ceR02)
        Me.PNL.Controls.Add(Me.lbl02)
        Me.PNL.Controls.Add(Me.ceB02)
        Me.PNL.Controls.Add(Me.ceR01)
        Me.PNL.Controls.Add(Me.lbl01)
        Me.PNL.Controls.Add(Me.ceB01)
        Me.PNL.Controls.Add(Me.lbnKonto)
        Me.PNL.Controls.Add(Me.lblKonto)
        Me.PNL.Controls.Add(Me.txtKonto)
        Me.PNL.Location = New System.Drawing.Point(1200, 157)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(643, 485)
        Me.PNL.TabIndex = 26
        Me.PNL.Visible = False
        '
        'cmdRaporediRebalans
        '
        Me.cmdRaporediRebalans.Location = New System.Drawing.Point(326, 440)
        Me.cmdRaporediRebalans.Name = "cmdRaporediRebalans"
        Me.cmdRaporediRebalans.Size = New System.Drawing.Size(106, 24)
        Me.cmdRaporediRebalans.TabIndex = 88
        Me.cmdRaporediRebalans.Text = "Rasporedi Rebalans"
        '
        'cmdRaporediBudget
        '
        Me.cmdRaporediBudget.Location = New System.Drawing.Point(214, 440)
        Me.cmdRaporediBudget.Name = "cmdRaporediBudget"
        Me.cmdRaporediBudget.Size = New System.Drawing.Size(106, 24)
        Me.cmdRaporediBudget.TabIndex = 87
        Me.cmdRaporediBudget.Text = "Rasporedi Budžet"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(326, 46)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 86
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(120, 46)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 85
        Me.lblObrJed.Text = "lblObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(214, 43)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(106, 20)
        Me.txtObrJed.TabIndex = 5
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(5, 5)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 84
        Me.lblGodina.Text = "lblGodina"
        '
        'txtTT
        '
        Me.txtTT.EditValue = ""
        Me.txtTT.Enabled = False
        Me.txtTT.EnterMoveNextControl = True
        Me.txtTT.Location = New System.Drawing.Point(438, 414)
        Me.txtTT.Name = "txtTT"
        Me.txtTT.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTT.Properties.MaxLength = 10
        Me.txtTT.Size = New System.Drawing.Size(106, 20)
        Me.txtTT.TabIndex = 83
        '
        'txt12
        '
        Me.txt12.EditValue = ""
        Me.txt12.Enabled = False
        Me.txt12.EnterMoveNextControl = True
        Me.txt12.Location = New System.Drawing.Point(438, 388)
        Me.txt12.Name = "txt12"
        Me.txt12.Properties.Appearance.Options.UseTextOptions = True
        Me.txt12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt12.Properties.MaxLength = 10
        Me.txt12.Size = New System.Drawing.Size(106, 20)
        Me.txt12.TabIndex = 82
        '
        'txt11
        '
        Me.txt11.EditValue = ""
        Me.txt11.Enabled = False
        Me.txt11.EnterMoveNextControl = True
        Me.txt11.Location = New System.Drawing.Point(438, 362)
        Me.txt11.Name = "txt11"
        Me.txt11.Properties.Appearance.Options.UseTextOptions = True
        Me.txt11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt11.Properties.MaxLength = 10
        Me.txt11.Size = New System.Drawing.Size(106, 20)
        Me.txt11.TabIndex = 81
        '
        'txt10
        '
        Me.txt10.EditValue = ""
        Me.txt10.Enabled = False
        Me.txt10.EnterMoveNextControl = True
        Me.txt10.Location = New System.Drawing.Point(438, 336)
        Me.txt10.Name = "txt10"
        Me.txt10.Properties.Appearance.Options.UseTextOptions = True
        Me.txt10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt10.Properties.MaxLength = 10
        Me.txt10.Size = New System.Drawing.Size(106, 20)
        Me.txt10.TabIndex = 80
        '
        'txt09
        '
        Me.txt09.EditValue = ""
        Me.txt09.Enabled = False
        Me.txt09.EnterMoveNextControl = True
        Me.txt09.Location = New System.Drawing.Point(438, 310)
        Me.txt09.Name = "txt09"
        Me.txt09.Properties.Appearance.Options.UseTextOptions = True
        Me.txt09.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt09.Properties.MaxLength = 10
        Me.txt09.Size = New System.Drawing.Size(106, 20)
        Me.txt09.TabIndex = 79
        '
        'txt08
        '
        Me.txt08.EditValue = ""
        Me.txt08.Enabled = False
        Me.txt08.EnterMoveNextControl = True
        Me.txt08.Location = New System.Drawing.Point(438, 284)
        Me.txt08.Name = "txt08"
        Me.txt08.Properties.Appearance.Options.UseTextOptions = True
        Me.txt08.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt08.Properties.MaxLength = 10
        Me.txt08.Size = New System.Drawing.Size(106, 20)
        Me.txt08.TabIndex = 78
        '
        'txt07
        '
        Me.txt07.EditValue = ""
        Me.txt07.Enabled = False
        Me.txt07.EnterMoveNextControl = True
        Me.txt07.Location = New System.Drawing.Point(438, 258)
        Me.txt07.Name = "txt07"
        Me.txt07.Properties.Appearance.Options.UseTextOptions = True
        Me.txt07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt07.Properties.MaxLength = 10
        Me.txt07.Size = New System.Drawing.Size(106, 20)
        Me.txt07.TabIndex = 77
        '
        'txt06
        '
        Me.txt06.EditValue = ""
        Me.txt06.Enabled = False
        Me.txt06.EnterMoveNextControl = True
        Me.txt06.Location = New System.Drawing.Point(438, 232)
        Me.txt06.Name = "txt06"
        Me.txt06.Properties.Appearance.Options.UseTextOptions = True
        Me.txt06.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt06.Properties.MaxLength = 10
        Me.txt06.Size = New System.Drawing.Size(106, 20)
        Me.txt06.TabIndex = 76
        '
        'txt05
        '
        Me.txt05.EditValue = ""
        Me.txt05.Enabled = False
        Me.txt05.EnterMoveNextControl = True
        Me.txt05.Location = New System.Drawing.Point(438, 206)
        Me.txt05.Name = "txt05"
        Me.txt05.Properties.Appearance.Options.UseTextOptions = True
        Me.txt05.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt05.Properties.MaxLength = 10
        Me.txt05.Size = New System.Drawing.Size(106, 20)
        Me.txt05.TabIndex = 75
        '
        'txt04
        '
        Me.txt04.EditValue = ""
        Me.txt04.Enabled = False
        Me.txt04.EnterMoveNextControl = True
        Me.txt04.Location = New System.Drawing.Point(438, 180)
        Me.txt04.Name = "txt04"
        Me.txt04.Properties.Appearance.Options.UseTextOptions = True
        Me.txt04.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt04.Properties.MaxLength = 10
        Me.txt04.Size = New System.Drawing.Size(106, 20)
        Me.txt04.TabIndex = 74
        '
        'txt03
        '
        Me.txt03.EditValue = ""
        Me.txt03.Enabled = False
        Me.txt03.EnterMoveNextControl = True
        Me.txt03.Location = New System.Drawing.Point(438, 154)
        Me.txt03.Name = "txt03"
        Me.txt03.Properties.Appearance.Options.UseTextOptions = True
        Me.txt03.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt03.Properties.MaxLength = 10
        Me.txt03.Size = New System.Drawing.Size(106, 20)
        Me.txt03.TabIndex = 73
        '
        'txt02
        '
        Me.txt02.EditValue = ""
        Me.txt02.Enabled = False
        Me.txt02.EnterMoveNextControl = True
        Me.txt02.Location = New System.Drawing.Point(438, 128)
        Me.txt02.Name = "txt02"
        Me.txt02.Properties.Appearance.Options.UseTextOptions = True
        Me.txt02.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt02.Properties.MaxLength = 10
        Me.txt02.Size = New System.Drawing.Size(106, 20)
        Me.txt02.TabIndex = 72
        '
        'lblUkupno2
        '
        Me.lblUkupno2.Location = New System.Drawing.Point(154, 417)
        Me.lblUkupno2.Name = "lblUkupno2"
        Me.lblUkupno2.Size = New System.Drawing.Size(52, 13)
        Me.lblUkupno2.TabIndex = 71
        Me.lblUkupno2.Text = "lblUkupno2"
        '
        'txtTR
        '
        Me.txtTR.EditValue = ""
        Me.txtTR.Enabled = False
        Me.txtTR.EnterMoveNextControl = True
        Me.txtTR.Location = New System.Drawing.Point(326, 414)
        Me.txtTR.Name = "txtTR"
        Me.txtTR.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTR.Properties.MaxLength = 10
        Me.txtTR.Size = New System.Drawing.Size(106, 20)
        Me.txtTR.TabIndex = 69
        '
        'txtTB
        '
        Me.txtTB.EditValue = ""
        Me.txtTB.Enabled = False
        Me.txtTB.EnterMoveNextControl = True
        Me.txtTB.Location = New System.Drawing.Point(214, 414)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTB.Properties.MaxLength = 10
        Me.txtTB.Size = New System.Drawing.Size(106, 20)
        Me.txtTB.TabIndex = 68
        '
        'lblUkupno
        '
        Me.lblUkupno.Appearance.Options.UseTextOptions = True
        Me.lblUkupno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUkupno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUkupno.Location = New System.Drawing.Point(438, 83)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(106, 13)
        Me.lblUkupno.TabIndex = 67
        Me.lblUkupno.Text = "lblUkupno"
        '
        'lblRebalans
        '
        Me.lblRebalans.Appearance.Options.UseTextOptions = True
        Me.lblRebalans.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblRebalans.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRebalans.Location = New System.Drawing.Point(326, 83)
        Me.lblRebalans.Name = "lblRebalans"
        Me.lblRebalans.Size = New System.Drawing.Size(106, 13)
        Me.lblRebalans.TabIndex = 66
        Me.lblRebalans.Text = "lblRebalans"
        '
        'lblBudget
        '
        Me.lblBudget.Appearance.Options.UseTextOptions = True
        Me.lblBudget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBudget.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBudget.Location = New System.Drawing.Point(214, 83)
        Me.lblBudget.Name = "lblBudget"
        Me.lblBudget.Size = New System.Drawing.Size(106, 13)
        Me.lblBudget.TabIndex = 65
        Me.lblBudget.Text = "lblBudget"
        '
        'txt01
        '
        Me.txt01.EditValue = ""
        Me.txt01.Enabled = False
        Me.txt01.EnterMoveNextControl = True
        Me.txt01.Location = New System.Drawing.Point(438, 102)
        Me.txt01.Name = "txt01"
        Me.txt01.Properties.Appearance.Options.UseTextOptions = True
        Me.txt01.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txt01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt01.Properties.MaxLength = 10
        Me.txt01.Size = New System.Drawing.Size(106, 20)
        Me.txt01.TabIndex = 64
        '
        'ceR12
        '
        Me.ceR12.EnterMoveNextControl = True
        Me.ceR12.Location = New System.Drawing.Point(326, 388)
        Me.ceR12.Name = "ceR12"
        Me.ceR12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR12.Properties.DisplayFormat.FormatString = "n"
        Me.ceR12.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR12.Properties.EditFormat.FormatString = "n"
        Me.ceR12.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR12.Properties.Mask.EditMask = "n2"
        Me.ceR12.Properties.Precision = 2
        Me.ceR12.Properties.ShowCloseButton = True
        Me.ceR12.Size = New System.Drawing.Size(106, 20)
        Me.ceR12.TabIndex = 63
        Me.ceR12.Tag = "2"
        '
        'lbl12
        '
        Me.lbl12.Location = New System.Drawing.Point(154, 391)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(22, 13)
        Me.lbl12.TabIndex = 62
        Me.lbl12.Text = "lbl12"
        '
        'ceB12
        '
        Me.ceB12.EnterMoveNextControl = True
        Me.ceB12.Location = New System.Drawing.Point(214, 388)
        Me.ceB12.Name = "ceB12"
        Me.ceB12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB12.Properties.DisplayFormat.FormatString = "n"
        Me.ceB12.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB12.Properties.EditFormat.FormatString = "n"
        Me.ceB12.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB12.Properties.Mask.EditMask = "n2"
        Me.ceB12.Properties.Precision = 2
        Me.ceB12.Properties.ShowCloseButton = True
        Me.ceB12.Size = New System.Drawing.Size(106, 20)
        Me.ceB12.TabIndex = 61
        Me.ceB12.Tag = "2"
        '
        'ceR11
        '
        Me.ceR11.EnterMoveNextControl = True
        Me.ceR11.Location = New System.Drawing.Point(326, 362)
        Me.ceR11.Name = "ceR11"
        Me.ceR11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR11.Properties.DisplayFormat.FormatString = "n"
        Me.ceR11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR11.Properties.EditFormat.FormatString = "n"
        Me.ceR11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR11.Properties.Mask.EditMask = "n2"
        Me.ceR11.Properties.Precision = 2
        Me.ceR11.Properties.ShowCloseButton = True
        Me.ceR11.Size = New System.Drawing.Size(106, 20)
        Me.ceR11.TabIndex = 60
        Me.ceR11.Tag = "2"
        '
        'lbl11
        '
        Me.lbl11.Location = New System.Drawing.Point(154, 365)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(22, 13)
        Me.lbl11.TabIndex = 59
        Me.lbl11.Text = "lbl11"
        '
        'ceB11
        '
        Me.ceB11.EnterMoveNextControl = True
        Me.ceB11.Location = New System.Drawing.Point(214, 362)
        Me.ceB11.Name = "ceB11"
        Me.ceB11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB11.Properties.DisplayFormat.FormatString = "n"
        Me.ceB11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB11.Properties.EditFormat.FormatString = "n"
        Me.ceB11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB11.Properties.Mask.EditMask = "n2"
        Me.ceB11.Properties.Precision = 2
        Me.ceB11.Properties.ShowCloseButton = True
        Me.ceB11.Size = New System.Drawing.Size(106, 20)
        Me.ceB11.TabIndex = 58
        Me.ceB11.Tag = "2"
        '
        'ceR10
        '
        Me.ceR10.EnterMoveNextControl = True
        Me.ceR10.Location = New System.Drawing.Point(326, 336)
        Me.ceR10.Name = "ceR10"
        Me.ceR10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR10.Properties.DisplayFormat.FormatString = "n"
        Me.ceR10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR10.Properties.EditFormat.FormatString = "n"
        Me.ceR10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR10.Properties.Mask.EditMask = "n2"
        Me.ceR10.Properties.Precision = 2
        Me.ceR10.Properties.ShowCloseButton = True
        Me.ceR10.Size = New System.Drawing.Size(106, 20)
        Me.ceR10.TabIndex = 57
        Me.ceR10.Tag = "2"
        '
        'lbl10
        '
        Me.lbl10.Location = New System.Drawing.Point(154, 339)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(22, 13)
        Me.lbl10.TabIndex = 56
        Me.lbl10.Text = "lbl10"
        '
        'ceB10
        '
        Me.ceB10.EnterMoveNextControl = True
        Me.ceB10.Location = New System.Drawing.Point(214, 336)
        Me.ceB10.Name = "ceB10"
        Me.ceB10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB10.Properties.DisplayFormat.FormatString = "n"
        Me.ceB10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB10.Properties.EditFormat.FormatString = "n"
        Me.ceB10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB10.Properties.Mask.EditMask = "n2"
        Me.ceB10.Properties.Precision = 2
        Me.ceB10.Properties.ShowCloseButton = True
        Me.ceB10.Size = New System.Drawing.Size(106, 20)
        Me.ceB10.TabIndex = 55
        Me.ceB10.Tag = "2"
        '
        'ceR09
        '
        Me.ceR09.EnterMoveNextControl = True
        Me.ceR09.Location = New System.Drawing.Point(326, 310)
        Me.ceR09.Name = "ceR09"
        Me.ceR09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR09.Properties.DisplayFormat.FormatString = "n"
        Me.ceR09.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR09.Properties.EditFormat.FormatString = "n"
        Me.ceR09.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR09.Properties.Mask.EditMask = "n2"
        Me.ceR09.Properties.Precision = 2
        Me.ceR09.Properties.ShowCloseButton = True
        Me.ceR09.Size = New System.Drawing.Size(106, 20)
        Me.ceR09.TabIndex = 54
        Me.ceR09.Tag = "2"
        '
        'lbl09
        '
        Me.lbl09.Location = New System.Drawing.Point(154, 313)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(22, 13)
        Me.lbl09.TabIndex = 53
        Me.lbl09.Text = "lbl09"
        '
        'ceB09
        '
        Me.ceB09.EnterMoveNextControl = True
        Me.ceB09.Location = New System.Drawing.Point(214, 310)
        Me.ceB09.Name = "ceB09"
        Me.ceB09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB09.Properties.DisplayFormat.FormatString = "n"
        Me.ceB09.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB09.Properties.EditFormat.FormatString = "n"
        Me.ceB09.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB09.Properties.Mask.EditMask = "n2"
        Me.ceB09.Properties.Precision = 2
        Me.ceB09.Properties.ShowCloseButton = True
        Me.ceB09.Size = New System.Drawing.Size(106, 20)
        Me.ceB09.TabIndex = 52
        Me.ceB09.Tag = "2"
        '
        'ceR08
        '
        Me.ceR08.EnterMoveNextControl = True
        Me.ceR08.Location = New System.Drawing.Point(326, 284)
        Me.ceR08.Name = "ceR08"
        Me.ceR08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR08.Properties.DisplayFormat.FormatString = "n"
        Me.ceR08.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR08.Properties.EditFormat.FormatString = "n"
        Me.ceR08.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR08.Properties.Mask.EditMask = "n2"
        Me.ceR08.Properties.Precision = 2
        Me.ceR08.Properties.ShowCloseButton = True
        Me.ceR08.Size = New System.Drawing.Size(106, 20)
        Me.ceR08.TabIndex = 51
        Me.ceR08.Tag = "2"
        '
        'lbl08
        '
        Me.lbl08.Location = New System.Drawing.Point(154, 287)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(22, 13)
        Me.lbl08.TabIndex = 50
        Me.lbl08.Text = "lbl08"
        '
        'ceB08
        '
        Me.ceB08.EnterMoveNextControl = True
        Me.ceB08.Location = New System.Drawing.Point(214, 284)
        Me.ceB08.Name = "ceB08"
        Me.ceB08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB08.Properties.DisplayFormat.FormatString = "n"
        Me.ceB08.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB08.Properties.EditFormat.FormatString = "n"
        Me.ceB08.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB08.Properties.Mask.EditMask = "n2"
        Me.ceB08.Properties.Precision = 2
        Me.ceB08.Properties.ShowCloseButton = True
        Me.ceB08.Size = New System.Drawing.Size(106, 20)
        Me.ceB08.TabIndex = 49
        Me.ceB08.Tag = "2"
        '
        'ceR07
        '
        Me.ceR07.EnterMoveNextControl = True
        Me.ceR07.Location = New System.Drawing.Point(326, 258)
        Me.ceR07.Name = "ceR07"
        Me.ceR07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR07.Properties.DisplayFormat.FormatString = "n"
        Me.ceR07.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR07.Properties.EditFormat.FormatString = "n"
        Me.ceR07.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR07.Properties.Mask.EditMask = "n2"
        Me.ceR07.Properties.Precision = 2
        Me.ceR07.Properties.ShowCloseButton = True
        Me.ceR07.Size = New System.Drawing.Size(106, 20)
        Me.ceR07.TabIndex = 48
        Me.ceR07.Tag = "2"
        '
        'lbl07
        '
        Me.lbl07.Location = New System.Drawing.Point(154, 261)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(22, 13)
        Me.lbl07.TabIndex = 47
        Me.lbl07.Text = "lbl07"
        '
        'ceB07
        '
        Me.ceB07.EnterMoveNextControl = True
        Me.ceB07.Location = New System.Drawing.Point(214, 258)
        Me.ceB07.Name = "ceB07"
        Me.ceB07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB07.Properties.DisplayFormat.FormatString = "n"
        Me.ceB07.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB07.Properties.EditFormat.FormatString = "n"
        Me.ceB07.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB07.Properties.Mask.EditMask = "n2"
        Me.ceB07.Properties.Precision = 2
        Me.ceB07.Properties.ShowCloseButton = True
        Me.ceB07.Size = New System.Drawing.Size(106, 20)
        Me.ceB07.TabIndex = 46
        Me.ceB07.Tag = "2"
        '
        'ceR06
        '
        Me.ceR06.EnterMoveNextControl = True
        Me.ceR06.Location = New System.Drawing.Point(326, 232)
        Me.ceR06.Name = "ceR06"
        Me.ceR06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR06.Properties.DisplayFormat.FormatString = "n"
        Me.ceR06.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR06.Properties.EditFormat.FormatString = "n"
        Me.ceR06.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR06.Properties.Mask.EditMask = "n2"
        Me.ceR06.Properties.Precision = 2
        Me.ceR06.Properties.ShowCloseButton = True
        Me.ceR06.Size = New System.Drawing.Size(106, 20)
        Me.ceR06.TabIndex = 45
        Me.ceR06.Tag = "2"
        '
        'lbl06
        '
        Me.lbl06.Location = New System.Drawing.Point(154, 235)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(22, 13)
        Me.lbl06.TabIndex = 44
        Me.lbl06.Text = "lbl06"
        '
        'ceB06
        '
        Me.ceB06.EnterMoveNextControl = True
        Me.ceB06.Location = New System.Drawing.Point(214, 232)
        Me.ceB06.Name = "ceB06"
        Me.ceB06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB06.Properties.DisplayFormat.FormatString = "n"
        Me.ceB06.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB06.Properties.EditFormat.FormatString = "n"
        Me.ceB06.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB06.Properties.Mask.EditMask = "n2"
        Me.ceB06.Properties.Precision = 2
        Me.ceB06.Properties.ShowCloseButton = True
        Me.ceB06.Size = New System.Drawing.Size(106, 20)
        Me.ceB06.TabIndex = 43
        Me.ceB06.Tag = "2"
        '
        'ceR05
        '
        Me.ceR05.EnterMoveNextControl = True
        Me.ceR05.Location = New System.Drawing.Point(326, 206)
        Me.ceR05.Name = "ceR05"
        Me.ceR05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR05.Properties.DisplayFormat.FormatString = "n"
        Me.ceR05.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR05.Properties.EditFormat.FormatString = "n"
        Me.ceR05.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR05.Properties.Mask.EditMask = "n2"
        Me.ceR05.Properties.Precision = 2
        Me.ceR05.Properties.ShowCloseButton = True
        Me.ceR05.Size = New System.Drawing.Size(106, 20)
        Me.ceR05.TabIndex = 42
        Me.ceR05.Tag = "2"
        '
        'lbl05
        '
        Me.lbl05.Location = New System.Drawing.Point(154, 209)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(22, 13)
        Me.lbl05.TabIndex = 41
        Me.lbl05.Text = "lbl05"
        '
        'ceB05
        '
        Me.ceB05.EnterMoveNextControl = True
        Me.ceB05.Location = New System.Drawing.Point(214, 206)
        Me.ceB05.Name = "ceB05"
        Me.ceB05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB05.Properties.DisplayFormat.FormatString = "n"
        Me.ceB05.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB05.Properties.EditFormat.FormatString = "n"
        Me.ceB05.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB05.Properties.Mask.EditMask = "n2"
        Me.ceB05.Properties.Precision = 2
        Me.ceB05.Properties.ShowCloseButton = True
        Me.ceB05.Size = New System.Drawing.Size(106, 20)
        Me.ceB05.TabIndex = 40
        Me.ceB05.Tag = "2"
        '
        'ceR04
        '
        Me.ceR04.EnterMoveNextControl = True
        Me.ceR04.Location = New System.Drawing.Point(326, 180)
        Me.ceR04.Name = "ceR04"
        Me.ceR04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR04.Properties.DisplayFormat.FormatString = "n"
        Me.ceR04.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR04.Properties.EditFormat.FormatString = "n"
        Me.ceR04.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR04.Properties.Mask.EditMask = "n2"
        Me.ceR04.Properties.Precision = 2
        Me.ceR04.Properties.ShowCloseButton = True
        Me.ceR04.Size = New System.Drawing.Size(106, 20)
        Me.ceR04.TabIndex = 39
        Me.ceR04.Tag = "2"
        '
        'lbl04
        '
        Me.lbl04.Location = New System.Drawing.Point(154, 183)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(22, 13)
        Me.lbl04.TabIndex = 38
        Me.lbl04.Text = "lbl04"
        '
        'ceB04
        '
        Me.ceB04.EnterMoveNextControl = True
        Me.ceB04.Location = New System.Drawing.Point(214, 180)
        Me.ceB04.Name = "ceB04"
        Me.ceB04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB04.Properties.DisplayFormat.FormatString = "n"
        Me.ceB04.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB04.Properties.EditFormat.FormatString = "n"
        Me.ceB04.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB04.Properties.Mask.EditMask = "n2"
        Me.ceB04.Properties.Precision = 2
        Me.ceB04.Properties.ShowCloseButton = True
        Me.ceB04.Size = New System.Drawing.Size(106, 20)
        Me.ceB04.TabIndex = 37
        Me.ceB04.Tag = "2"
        '
        'ceR03
        '
        Me.ceR03.EnterMoveNextControl = True
        Me.ceR03.Location = New System.Drawing.Point(326, 154)
        Me.ceR03.Name = "ceR03"
        Me.ceR03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR03.Properties.DisplayFormat.FormatString = "n"
        Me.ceR03.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR03.Properties.EditFormat.FormatString = "n"
        Me.ceR03.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR03.Properties.Mask.EditMask = "n2"
        Me.ceR03.Properties.Precision = 2
        Me.ceR03.Properties.ShowCloseButton = True
        Me.ceR03.Size = New System.Drawing.Size(106, 20)
        Me.ceR03.TabIndex = 36
        Me.ceR03.Tag = "2"
        '
        'lbl03
        '
        Me.lbl03.Location = New System.Drawing.Point(154, 157)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(22, 13)
        Me.lbl03.TabIndex = 35
        Me.lbl03.Text = "lbl03"
        '
        'ceB03
        '
        Me.ceB03.EnterMoveNextControl = True
        Me.ceB03.Location = New System.Drawing.Point(214, 154)
        Me.ceB03.Name = "ceB03"
        Me.ceB03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB03.Properties.DisplayFormat.FormatString = "n"
        Me.ceB03.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB03.Properties.EditFormat.FormatString = "n"
        Me.ceB03.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB03.Properties.Mask.EditMask = "n2"
        Me.ceB03.Properties.Precision = 2
        Me.ceB03.Properties.ShowCloseButton = True
        Me.ceB03.Size = New System.Drawing.Size(106, 20)
        Me.ceB03.TabIndex = 34
        Me.ceB03.Tag = "2"
        '
        'ceR02
        '
        Me.ceR02.EnterMoveNextControl = True
        Me.ceR02.Location = New System.Drawing.Point(326, 128)
        Me.ceR02.Name = "ceR02"
        Me.ceR02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR02.Properties.DisplayFormat.FormatString = "n"
        Me.ceR02.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR02.Properties.EditFormat.FormatString = "n"
        Me.ceR02.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR02.Properties.Mask.EditMask = "n2"
        Me.ceR02.Properties.Precision = 2
        Me.ceR02.Properties.ShowCloseButton = True
        Me.ceR02.Size = New System.Drawing.Size(106, 20)
        Me.ceR02.TabIndex = 33
        Me.ceR02.Tag = "2"
        '
        'lbl02
        '
        Me.lbl02.Location = New System.Drawing.Point(154, 131)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(22, 13)
        Me.lbl02.TabIndex = 32
        Me.lbl02.Text = "lbl02"
        '
        'ceB02
        '
        Me.ceB02.EnterMoveNextControl = True
        Me.ceB02.Location = New System.Drawing.Point(214, 128)
        Me.ceB02.Name = "ceB02"
        Me.ceB02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB02.Properties.DisplayFormat.FormatString = "n"
        Me.ceB02.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB02.Properties.EditFormat.FormatString = "n"
        Me.ceB02.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB02.Properties.Mask.EditMask = "n2"
        Me.ceB02.Properties.Precision = 2
        Me.ceB02.Properties.ShowCloseButton = True
        Me.ceB02.Size = New System.Drawing.Size(106, 20)
        Me.ceB02.TabIndex = 31
        Me.ceB02.Tag = "2"
        '
        'ceR01
        '
        Me.ceR01.EnterMoveNextControl = True
        Me.ceR01.Location = New System.Drawing.Point(326, 102)
        Me.ceR01.Name = "ceR01"
        Me.ceR01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceR01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceR01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceR01.Properties.DisplayFormat.FormatString = "n"
        Me.ceR01.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR01.Properties.EditFormat.FormatString = "n"
        Me.ceR01.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceR01.Properties.Mask.EditMask = "n2"
        Me.ceR01.Properties.Precision = 2
        Me.ceR01.Properties.ShowCloseButton = True
        Me.ceR01.Size = New System.Drawing.Size(106, 20)
        Me.ceR01.TabIndex = 30
        Me.ceR01.Tag = "2"
        '
        'lbl01
        '
        Me.lbl01.Location = New System.Drawing.Point(154, 105)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(22, 13)
        Me.lbl01.TabIndex = 29
        Me.lbl01.Text = "lbl01"
        '
        'ceB01
        '
        Me.ceB01.EnterMoveNextControl = True
        Me.ceB01.Location = New System.Drawing.Point(214, 102)
        Me.ceB01.Name = "ceB01"
        Me.ceB01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceB01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceB01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceB01.Properties.DisplayFormat.FormatString = "n2"
        Me.ceB01.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB01.Properties.EditFormat.FormatString = "n2"
        Me.ceB01.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceB01.Properties.Mask.EditMask = "n2"
        Me.ceB01.Properties.Precision = 2
        Me.ceB01.Properties.ShowCloseButton = True
        Me.ceB01.Size = New System.Drawing.Size(106, 20)
        Me.ceB01.TabIndex = 28
        Me.ceB01.Tag = "2"
        '
        'lbnKonto
        '
        Me.lbnKonto.Location = New System.Drawing.Point(326, 20)
        Me.lbnKonto.Name = "lbnKonto"
        Me.lbnKonto.Size = New System.Drawing.Size(42, 13)
        Me.lbnKonto.TabIndex = 6
        Me.lbnKonto.Text = "lbnKonto"
        '
        'lblKonto
        '
        Me.lblKonto.Location = New System.Drawing.Point(120, 20)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(38, 13)
        Me.lblKonto.TabIndex = 5
        Me.lblKonto.Text = "lblKonto"
        '
        'txtKonto
        '
        Me.txtKonto.EditValue = ""
        Me.txtKonto.EnterMoveNextControl = True
        Me.txtKonto.Location = New System.Drawing.Point(214, 17)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto.Properties.MaxLength = 10
        Me.txtKonto.Size = New System.Drawing.Size(106, 20)
        Me.txtKonto.TabIndex = 4
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer Softver d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'KontaBudzetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(764, 502)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.cboGodina)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "KontaBudzetForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KontaBudzetForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL.ResumeLayout(False)
        Me.PNL.PerformLayout()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceR01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceB01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
