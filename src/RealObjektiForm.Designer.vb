Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealObjektiForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealObjektiForm))
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit
        Me.xTC = New DevExpress.XtraTab.XtraTabControl
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage
        Me.lblPovrsina = New DevExpress.XtraEditors.LabelControl
        Me.cePovrsina = New DevExpress.XtraEditors.CalcEdit
        Me.lblEnd = New DevExpress.XtraEditors.LabelControl
        Me.teEnd = New DevExpress.XtraEditors.TimeEdit
        Me.lblStart = New DevExpress.XtraEditors.LabelControl
        Me.teStart = New DevExpress.XtraEditors.TimeEdit
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl
        Me.cboSkladiste = New DevExpress.XtraEditors.LookUpEdit
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit
        Me.txtNaziv2 = New DevExpress.XtraEditors.TextEdit
        Me.lblNaziv2 = New DevExpress.XtraEditors.LabelControl
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl
        Me.txtID = New DevExpress.XtraEditors.TextEdit
        Me.lblID = New DevExpress.XtraEditors.LabelControl
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton
        Me.GControl = New DevExpress.XtraGrid.GridControl
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_KONTO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Start = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_END = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Povrsina = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_BrojProstora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Upotrebi = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.cePovrsina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(755, 99)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 38
        '
        'xTC
        '
        Me.xTC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(104, 203)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 37
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblPovrsina)
        Me.xTP1.Controls.Add(Me.cePovrsina)
        Me.xTP1.Controls.Add(Me.lblEnd)
        Me.xTP1.Controls.Add(Me.teEnd)
        Me.xTP1.Controls.Add(Me.lblStart)
        Me.xTP1.Controls.Add(Me.teStart)
        Me.xTP1.Controls.Add(Me.lblSkladiste)
        Me.xTP1.Controls.Add(Me.cboSkladiste)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.txtNaziv2)
        Me.xTP1.Controls.Add(Me.lblNaziv2)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Controls.Add(Me.txtID)
        Me.xTP1.Controls.Add(Me.lblID)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblPovrsina
        '
        Me.lblPovrsina.Location = New System.Drawing.Point(132, 305)
        Me.lblPovrsina.Name = "lblPovrsina"
        Me.lblPovrsina.Size = New System.Drawing.Size(47, 13)
        Me.lblPovrsina.TabIndex = 43
        Me.lblPovrsina.Text = "lblPovsina"
        '
        'cePovrsina
        '
        Me.cePovrsina.EnterMoveNextControl = True
        Me.cePovrsina.Location = New System.Drawing.Point(132, 324)
        Me.cePovrsina.Name = "cePovrsina"
        Me.cePovrsina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePovrsina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePovrsina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePovrsina.Properties.DisplayFormat.FormatString = "n2"
        Me.cePovrsina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsina.Properties.EditFormat.FormatString = "n2"
        Me.cePovrsina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsina.Properties.Mask.EditMask = "n2"
        Me.cePovrsina.Properties.Precision = 2
        Me.cePovrsina.Size = New System.Drawing.Size(197, 20)
        Me.cePovrsina.TabIndex = 7
        '
        'lblEnd
        '
        Me.lblEnd.Location = New System.Drawing.Point(457, 14)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(28, 13)
        Me.lblEnd.TabIndex = 16
        Me.lblEnd.Text = "lblEnd"
        Me.lblEnd.Visible = False
        '
        'teEnd
        '
        Me.teEnd.EditValue = New Date(2010, 8, 2, 0, 0, 0, 0)
        Me.teEnd.EnterMoveNextControl = True
        Me.teEnd.Location = New System.Drawing.Point(457, 33)
        Me.teEnd.Name = "teEnd"
        Me.teEnd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teEnd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teEnd.Size = New System.Drawing.Size(100, 20)
        Me.teEnd.TabIndex = 8
        Me.teEnd.Visible = False
        '
        'lblStart
        '
        Me.lblStart.Location = New System.Drawing.Point(309, 14)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(34, 13)
        Me.lblStart.TabIndex = 14
        Me.lblStart.Text = "lblStart"
        Me.lblStart.Visible = False
        '
        'teStart
        '
        Me.teStart.EditValue = New Date(2010, 8, 2, 0, 0, 0, 0)
        Me.teStart.EnterMoveNextControl = True
        Me.teStart.Location = New System.Drawing.Point(309, 33)
        Me.teStart.Name = "teStart"
        Me.teStart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.teStart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.teStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.teStart.Size = New System.Drawing.Size(100, 20)
        Me.teStart.TabIndex = 7
        Me.teStart.Visible = False
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(132, 207)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 12
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'cboSkladiste
        '
        Me.cboSkladiste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSkladiste.EnterMoveNextControl = True
        Me.cboSkladiste.Location = New System.Drawing.Point(132, 226)
        Me.cboSkladiste.Name = "cboSkladiste"
        Me.cboSkladiste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSkladiste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSkladiste.Properties.NullText = ""
        Me.cboSkladiste.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboSkladiste.Properties.ShowFooter = False
        Me.cboSkladiste.Properties.ShowHeader = False
        Me.cboSkladiste.Size = New System.Drawing.Size(379, 20)
        Me.cboSkladiste.TabIndex = 6
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(130, 267)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(355, 20)
        Me.ceAktivno.TabIndex = 9
        '
        'txtNaziv2
        '
        Me.txtNaziv2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv2.EnterMoveNextControl = True
        Me.txtNaziv2.Location = New System.Drawing.Point(132, 156)
        Me.txtNaziv2.Name = "txtNaziv2"
        Me.txtNaziv2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv2.Properties.MaxLength = 50
        Me.txtNaziv2.Size = New System.Drawing.Size(375, 20)
        Me.txtNaziv2.TabIndex = 5
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Location = New System.Drawing.Point(132, 137)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(42, 13)
        Me.lblNaziv2.TabIndex = 4
        Me.lblNaziv2.Text = "lblNaziv2"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(132, 91)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 50
        Me.txtNaziv.Size = New System.Drawing.Size(375, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(132, 72)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtID
        '
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(132, 33)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtID.Properties.MaxLength = 8
        Me.txtID.Size = New System.Drawing.Size(126, 20)
        Me.txtID.TabIndex = 1
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(132, 14)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(21, 13)
        Me.lblID.TabIndex = 0
        Me.lblID.Text = "lblID"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(682, 524)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 36
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(682, 484)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 35
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(682, 446)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 34
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(682, 408)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 33
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(682, 370)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 32
        Me.btnNovi.Text = "Novi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(10, 102)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 31
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_NAZIV, Me.col_NAZIV2, Me.col_Aktivno, Me.col_KONTO, Me.col_Start, Me.col_END, Me.col_Povrsina, Me.col_BrojProstora, Me.col_Upotrebi})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.Caption = "id"
        Me.col_ID.FieldName = "OB_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.Visible = True
        Me.col_ID.VisibleIndex = 0
        Me.col_ID.Width = 81
        '
        'col_NAZIV
        '
        Me.col_NAZIV.Caption = "naziv"
        Me.col_NAZIV.FieldName = "OB_NAZIV"
        Me.col_NAZIV.Name = "col_NAZIV"
        Me.col_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_NAZIV.Visible = True
        Me.col_NAZIV.VisibleIndex = 1
        Me.col_NAZIV.Width = 157
        '
        'col_NAZIV2
        '
        Me.col_NAZIV2.Caption = "naziv2"
        Me.col_NAZIV2.FieldName = "OB_NAZIV2"
        Me.col_NAZIV2.Name = "col_NAZIV2"
        Me.col_NAZIV2.OptionsColumn.AllowEdit = False
        Me.col_NAZIV2.OptionsColumn.AllowFocus = False
        Me.col_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_NAZIV2.Visible = True
        Me.col_NAZIV2.VisibleIndex = 2
        Me.col_NAZIV2.Width = 166
        '
        'col_Aktivno
        '
        Me.col_Aktivno.Caption = "aktivno"
        Me.col_Aktivno.FieldName = "OB_AKTIVNO"
        Me.col_Aktivno.Name = "col_Aktivno"
        Me.col_Aktivno.OptionsColumn.AllowEdit = False
        Me.col_Aktivno.OptionsColumn.AllowFocus = False
        '
        'col_KONTO
        '
        Me.col_KONTO.Caption = "konto"
        Me.col_KONTO.FieldName = "OB_SKLADISTE"
        Me.col_KONTO.Name = "col_KONTO"
        Me.col_KONTO.OptionsColumn.AllowEdit = False
        Me.col_KONTO.OptionsColumn.AllowFocus = False
        Me.col_KONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Start
        '
        Me.col_Start.Caption = "start"
        Me.col_Start.FieldName = "OB_STARTTIME"
        Me.col_Start.Name = "col_Start"
        Me.col_Start.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        '
        'col_END
        '
        Me.col_END.Caption = "end"
        Me.col_END.FieldName = "OB_ENDTIME"
        Me.col_END.Name = "col_END"
        Me.col_END.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        '
        'col_Povrsina
        '
        Me.col_Povrsina.AppearanceCell.Options.UseTextOptions = True
        Me.col_Povrsina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Povrsina.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Povrsina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Povrsina.Caption = "m2"
        Me.col_Povrsina.DisplayFormat.FormatString = "n2"
        Me.col_Povrsina.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Povrsina.FieldName = "OB_POVRSINA"
        Me.col_Povrsina.Name = "col_Povrsina"
        Me.col_Povrsina.OptionsColumn.AllowEdit = False
        Me.col_Povrsina.OptionsColumn.AllowFocus = False
        Me.col_Povrsina.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Povrsina.Visible = True
        Me.col_Povrsina.VisibleIndex = 3
        Me.col_Povrsina.Width = 135
        '
        'col_BrojProstora
        '
        Me.col_BrojProstora.AppearanceCell.Options.UseTextOptions = True
        Me.col_BrojProstora.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_BrojProstora.AppearanceHeader.Options.UseTextOptions = True
        Me.col_BrojProstora.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_BrojProstora.Caption = "broj prostora"
        Me.col_BrojProstora.FieldName = "BROJ_PROSTORA"
        Me.col_BrojProstora.Name = "col_BrojProstora"
        Me.col_BrojProstora.OptionsColumn.AllowEdit = False
        Me.col_BrojProstora.OptionsColumn.AllowFocus = False
        Me.col_BrojProstora.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_BrojProstora.Visible = True
        Me.col_BrojProstora.VisibleIndex = 4
        Me.col_BrojProstora.Width = 109
        '
        'col_Upotrebi
        '
        Me.col_Upotrebi.AppearanceCell.Options.UseTextOptions = True
        Me.col_Upotrebi.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Upotrebi.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Upotrebi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Upotrebi.Caption = "u upotrebi"
        Me.col_Upotrebi.FieldName = "UPOTREBI"
        Me.col_Upotrebi.Name = "col_Upotrebi"
        Me.col_Upotrebi.OptionsColumn.AllowEdit = False
        Me.col_Upotrebi.OptionsColumn.AllowFocus = False
        Me.col_Upotrebi.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Upotrebi.Visible = True
        Me.col_Upotrebi.VisibleIndex = 5
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(714, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 30
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(-2, 2)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(796, 80)
        Me.lblTIP.TabIndex = 29
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
            "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati konta" & _
            "ni plan kliknite na Print."
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Contoso d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'RealObjektiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "RealObjektiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObjektiForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.cePovrsina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNaziv2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents col_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblEnd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblStart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents col_Start As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_END As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblPovrsina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePovrsina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents col_Povrsina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_BrojProstora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Upotrebi As DevExpress.XtraGrid.Columns.GridColumn
End Class
