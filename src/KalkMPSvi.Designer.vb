Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkMPSvi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkMPSvi))
        Me.btnPonisti = New DevExpress.XtraEditors.SimpleButton()
        Me.RGOsnovica = New DevExpress.XtraEditors.RadioGroup()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.ceSvi = New DevExpress.XtraEditors.CheckEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_ZAV_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_MAR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.ceCopy = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.RGOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSvi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCopy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPonisti
        '
        Me.btnPonisti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPonisti.Appearance.Options.UseTextOptions = True
        Me.btnPonisti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPonisti.Location = New System.Drawing.Point(110, 458)
        Me.btnPonisti.Name = "btnPonisti"
        Me.btnPonisti.Size = New System.Drawing.Size(96, 32)
        Me.btnPonisti.TabIndex = 110
        Me.btnPonisti.Text = "ponisti"
        '
        'RGOsnovica
        '
        Me.RGOsnovica.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RGOsnovica.EditValue = CShort(0)
        Me.RGOsnovica.Location = New System.Drawing.Point(346, 7)
        Me.RGOsnovica.Name = "RGOsnovica"
        Me.RGOsnovica.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RGOsnovica.Properties.Appearance.Options.UseBackColor = True
        Me.RGOsnovica.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "vpc"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "nc")})
        Me.RGOsnovica.Size = New System.Drawing.Size(385, 24)
        Me.RGOsnovica.TabIndex = 109
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(8, 458)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 108
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(570, 458)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 107
        Me.btnSnimi.Text = "btnSnimi"
        '
        'ceSvi
        '
        Me.ceSvi.Location = New System.Drawing.Point(6, 12)
        Me.ceSvi.Name = "ceSvi"
        Me.ceSvi.Properties.Caption = "ceSvi"
        Me.ceSvi.Size = New System.Drawing.Size(237, 19)
        Me.ceSvi.TabIndex = 105
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(8, 51)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(760, 401)
        Me.GControl.TabIndex = 106
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colSKL_ID, Me.colSKL_NAZIV, Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colKMP_OSNOVICA, Me.colKMP_ZAV_POSTO, Me.colKMP_MAR_POSTO, Me.colKMP_VPC, Me.colKMP_POREZ, Me.colKMP_MPC, Me.colSKC_CIJENASA, Me.colFFLAG})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.EnterMoveNextColumn = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "id"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.Width = 40
        '
        'colSKL_ID
        '
        Me.colSKL_ID.Caption = "sklid"
        Me.colSKL_ID.FieldName = "KMP_SKLADISTE"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 60
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.Caption = "skladiste"
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 108
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "sifra"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 2
        Me.colRMS_SIFRA.Width = 58
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 3
        Me.colART_NAZIV.Width = 110
        '
        'colKMP_OSNOVICA
        '
        Me.colKMP_OSNOVICA.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_OSNOVICA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_OSNOVICA.Caption = "osnovica"
        Me.colKMP_OSNOVICA.DisplayFormat.FormatString = "n6"
        Me.colKMP_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_OSNOVICA.FieldName = "KMP_OSNOVICA"
        Me.colKMP_OSNOVICA.Name = "colKMP_OSNOVICA"
        Me.colKMP_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKMP_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colKMP_OSNOVICA.Visible = True
        Me.colKMP_OSNOVICA.VisibleIndex = 4
        Me.colKMP_OSNOVICA.Width = 42
        '
        'colKMP_ZAV_POSTO
        '
        Me.colKMP_ZAV_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_ZAV_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_ZAV_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_ZAV_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_ZAV_POSTO.Caption = "zav posto"
        Me.colKMP_ZAV_POSTO.DisplayFormat.FormatString = "n2"
        Me.colKMP_ZAV_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_ZAV_POSTO.FieldName = "KMP_ZAV_POSTO"
        Me.colKMP_ZAV_POSTO.Name = "colKMP_ZAV_POSTO"
        Me.colKMP_ZAV_POSTO.Visible = True
        Me.colKMP_ZAV_POSTO.VisibleIndex = 5
        Me.colKMP_ZAV_POSTO.Width = 43
        '
        'colKMP_MAR_POSTO
        '
        Me.colKMP_MAR_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_MAR_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MAR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_MAR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MAR_POSTO.Caption = "mar posto"
        Me.colKMP_MAR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colKMP_MAR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_MAR_POSTO.FieldName = "KMP_MAR_POSTO"
        Me.colKMP_MAR_POSTO.Name = "colKMP_MAR_POSTO"
        Me.colKMP_MAR_POSTO.Visible = True
        Me.colKMP_MAR_POSTO.VisibleIndex = 6
        Me.colKMP_MAR_POSTO.Width = 44
        '
        'colKMP_VPC
        '
        Me.colKMP_VPC.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_VPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_VPC.Caption = "vpc"
        Me.colKMP_VPC.DisplayFormat.FormatString = "n6"
        Me.colKMP_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_VPC.FieldName = "KMP_VPC"
        Me.colKMP_VPC.Name = "colKMP_VPC"
        Me.colKMP_VPC.OptionsColumn.AllowEdit = False
        Me.colKMP_VPC.OptionsColumn.AllowFocus = False
        Me.colKMP_VPC.OptionsColumn.ShowInCustomizationForm = False
        Me.colKMP_VPC.Visible = True
        Me.colKMP_VPC.VisibleIndex = 7
        Me.colKMP_VPC.Width = 44
        '
        'colKMP_POREZ
        '
        Me.colKMP_POREZ.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_POREZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_POREZ.Caption = "porez"
        Me.colKMP_POREZ.DisplayFormat.FormatString = "n10"
        Me.colKMP_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_POREZ.FieldName = "KMP_POREZ"
        Me.colKMP_POREZ.Name = "colKMP_POREZ"
        Me.colKMP_POREZ.OptionsColumn.AllowEdit = False
        Me.colKMP_POREZ.OptionsColumn.AllowFocus = False
        Me.colKMP_POREZ.OptionsColumn.ShowInCustomizationForm = False
        Me.colKMP_POREZ.Visible = True
        Me.colKMP_POREZ.VisibleIndex = 8
        Me.colKMP_POREZ.Width = 44
        '
        'colKMP_MPC
        '
        Me.colKMP_MPC.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_MPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MPC.Caption = "mpc"
        Me.colKMP_MPC.DisplayFormat.FormatString = "n2"
        Me.colKMP_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_MPC.FieldName = "KMP_MPC"
        Me.colKMP_MPC.Name = "colKMP_MPC"
        Me.colKMP_MPC.Visible = True
        Me.colKMP_MPC.VisibleIndex = 9
        Me.colKMP_MPC.Width = 42
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.AppearanceCell.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.Caption = "cije cjen"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 10
        Me.colSKC_CIJENASA.Width = 47
        '
        'colFFLAG
        '
        Me.colFFLAG.AppearanceCell.Options.UseTextOptions = True
        Me.colFFLAG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFFLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colFFLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFFLAG.Caption = "flag"
        Me.colFFLAG.FieldName = "FFLAG"
        Me.colFFLAG.Name = "colFFLAG"
        Me.colFFLAG.OptionsColumn.AllowEdit = False
        Me.colFFLAG.OptionsColumn.AllowFocus = False
        Me.colFFLAG.Visible = True
        Me.colFFLAG.VisibleIndex = 11
        Me.colFFLAG.Width = 42
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(745, 5)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 8
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 111
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(672, 458)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 112
        Me.btnPrint.Text = "printic"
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
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'ceCopy
        '
        Me.ceCopy.Location = New System.Drawing.Point(288, 12)
        Me.ceCopy.Name = "ceCopy"
        Me.ceCopy.Properties.Caption = "Copy"
        Me.ceCopy.Size = New System.Drawing.Size(52, 19)
        Me.ceCopy.TabIndex = 113
        '
        'KalkMPSvi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(774, 502)
        Me.Controls.Add(Me.ceCopy)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPonisti)
        Me.Controls.Add(Me.RGOsnovica)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.ceSvi)
        Me.Controls.Add(Me.GControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 540)
        Me.Name = "KalkMPSvi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KalkMPSvi"
        CType(Me.RGOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSvi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCopy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPonisti As SimpleButton
    Friend WithEvents RGOsnovica As RadioGroup
    Friend WithEvents btnIzlaz As SimpleButton
    Friend WithEvents btnSnimi As SimpleButton
    Friend WithEvents ceSvi As CheckEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_OSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_ZAV_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_MAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As LookUpEdit
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents ceCopy As CheckEdit
End Class
