Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMKontrolaCijenaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMKontrolaCijenaForm))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazlikaNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazlikaVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazlikaMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMINMARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPCZadnja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPUSTZadnji = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPCNETOZadnja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMP = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkRabat0 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVPCRazlicit = New DevExpress.XtraEditors.CheckEdit()
        Me.colMarzaPosto = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRabat0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVPCRazlicit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 36)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(1070, 437)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colART_RANG, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRazlikaNC, Me.colMarzaPosto, Me.colRMS_VPC, Me.colSKC_CIJENABEZ, Me.colRazlikaVPC, Me.colRMS_MPC, Me.colSKC_CIJENASA, Me.colRazlikaMPC, Me.colMINMARZA, Me.colRMS_POPUSTPOS, Me.colDOK, Me.colDATDOK, Me.colVPCZadnja, Me.colPOPUSTZadnji, Me.colVPCNETOZadnja})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsView.ShowGroupPanel = False
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 1
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 2
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 3
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 4
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.Visible = True
        Me.colART_RANG.VisibleIndex = 5
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 6
        '
        'colRMS_FC
        '
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.Visible = True
        Me.colRMS_FC.VisibleIndex = 7
        '
        'colRazlikaNC
        '
        Me.colRazlikaNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRazlikaNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRazlikaNC.DisplayFormat.FormatString = "n2"
        Me.colRazlikaNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRazlikaNC.FieldName = "RazlikaNC"
        Me.colRazlikaNC.Name = "colRazlikaNC"
        Me.colRazlikaNC.OptionsColumn.AllowEdit = False
        Me.colRazlikaNC.OptionsColumn.AllowFocus = False
        Me.colRazlikaNC.Visible = True
        Me.colRazlikaNC.VisibleIndex = 9
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.Visible = True
        Me.colRMS_VPC.VisibleIndex = 10
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENABEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 11
        '
        'colRazlikaVPC
        '
        Me.colRazlikaVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRazlikaVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRazlikaVPC.DisplayFormat.FormatString = "n2"
        Me.colRazlikaVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRazlikaVPC.FieldName = "RazlikaVPC"
        Me.colRazlikaVPC.Name = "colRazlikaVPC"
        Me.colRazlikaVPC.OptionsColumn.AllowEdit = False
        Me.colRazlikaVPC.OptionsColumn.AllowFocus = False
        Me.colRazlikaVPC.Visible = True
        Me.colRazlikaVPC.VisibleIndex = 12
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 13
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 14
        '
        'colRazlikaMPC
        '
        Me.colRazlikaMPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRazlikaMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRazlikaMPC.DisplayFormat.FormatString = "n2"
        Me.colRazlikaMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRazlikaMPC.FieldName = "RazlikaMPC"
        Me.colRazlikaMPC.Name = "colRazlikaMPC"
        Me.colRazlikaMPC.OptionsColumn.AllowEdit = False
        Me.colRazlikaMPC.OptionsColumn.AllowFocus = False
        Me.colRazlikaMPC.Visible = True
        Me.colRazlikaMPC.VisibleIndex = 15
        '
        'colMINMARZA
        '
        Me.colMINMARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colMINMARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMINMARZA.DisplayFormat.FormatString = "n2"
        Me.colMINMARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMINMARZA.FieldName = "MINMARZA"
        Me.colMINMARZA.Name = "colMINMARZA"
        Me.colMINMARZA.OptionsColumn.AllowEdit = False
        Me.colMINMARZA.OptionsColumn.AllowFocus = False
        Me.colMINMARZA.Visible = True
        Me.colMINMARZA.VisibleIndex = 16
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 17
        '
        'colDOK
        '
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 18
        '
        'colDATDOK
        '
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 19
        '
        'colVPCZadnja
        '
        Me.colVPCZadnja.DisplayFormat.FormatString = "n2"
        Me.colVPCZadnja.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPCZadnja.FieldName = "VPCZadnja"
        Me.colVPCZadnja.Name = "colVPCZadnja"
        Me.colVPCZadnja.OptionsColumn.AllowEdit = False
        Me.colVPCZadnja.OptionsColumn.AllowFocus = False
        Me.colVPCZadnja.Visible = True
        Me.colVPCZadnja.VisibleIndex = 20
        '
        'colPOPUSTZadnji
        '
        Me.colPOPUSTZadnji.DisplayFormat.FormatString = "n2"
        Me.colPOPUSTZadnji.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOPUSTZadnji.FieldName = "POPUSTZadnji"
        Me.colPOPUSTZadnji.Name = "colPOPUSTZadnji"
        Me.colPOPUSTZadnji.OptionsColumn.AllowEdit = False
        Me.colPOPUSTZadnji.OptionsColumn.AllowFocus = False
        Me.colPOPUSTZadnji.Visible = True
        Me.colPOPUSTZadnji.VisibleIndex = 21
        '
        'colVPCNETOZadnja
        '
        Me.colVPCNETOZadnja.DisplayFormat.FormatString = "n2"
        Me.colVPCNETOZadnja.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPCNETOZadnja.FieldName = "VPCNETOZadnja"
        Me.colVPCNETOZadnja.Name = "colVPCNETOZadnja"
        Me.colVPCNETOZadnja.OptionsColumn.AllowEdit = False
        Me.colVPCNETOZadnja.OptionsColumn.AllowFocus = False
        Me.colVPCNETOZadnja.Visible = True
        Me.colVPCNETOZadnja.VisibleIndex = 22
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.Location = New System.Drawing.Point(884, 479)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 9
        Me.btnExport.Text = "Export"
        '
        'cmdMP
        '
        Me.cmdMP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMP.Appearance.Options.UseTextOptions = True
        Me.cmdMP.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdMP.Location = New System.Drawing.Point(114, 479)
        Me.cmdMP.Name = "cmdMP"
        Me.cmdMP.Size = New System.Drawing.Size(96, 32)
        Me.cmdMP.TabIndex = 10
        Me.cmdMP.Text = "MP"
        Me.cmdMP.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 479)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 109
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(986, 479)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 110
        Me.btnPrint.Text = "printic"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCC
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1059, 12)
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
        'chkRabat0
        '
        Me.chkRabat0.Location = New System.Drawing.Point(423, 11)
        Me.chkRabat0.Name = "chkRabat0"
        Me.chkRabat0.Properties.Caption = "chkRabat0"
        Me.chkRabat0.Size = New System.Drawing.Size(219, 19)
        Me.chkRabat0.TabIndex = 112
        Me.chkRabat0.Tag = "RMS_POPUSTPOS=0"
        '
        'chkVPCRazlicit
        '
        Me.chkVPCRazlicit.Location = New System.Drawing.Point(648, 11)
        Me.chkVPCRazlicit.Name = "chkVPCRazlicit"
        Me.chkVPCRazlicit.Properties.Caption = "chkVPCRazlicit"
        Me.chkVPCRazlicit.Size = New System.Drawing.Size(159, 19)
        Me.chkVPCRazlicit.TabIndex = 113
        Me.chkVPCRazlicit.Tag = "ROUND(SKC_CIJENABEZ,2)<>ROUND(VPCNETOZadnja,2)"
        '
        'colMarzaPosto
        '
        Me.colMarzaPosto.DisplayFormat.FormatString = "n2"
        Me.colMarzaPosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarzaPosto.FieldName = "MarzaPosto"
        Me.colMarzaPosto.Name = "colMarzaPosto"
        Me.colMarzaPosto.OptionsColumn.AllowEdit = False
        Me.colMarzaPosto.OptionsColumn.AllowFocus = False
        Me.colMarzaPosto.Visible = True
        Me.colMarzaPosto.VisibleIndex = 8
        '
        'RMKontrolaCijenaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1094, 523)
        Me.Controls.Add(Me.chkVPCRazlicit)
        Me.Controls.Add(Me.chkRabat0)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.cmdMP)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GCC)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 540)
        Me.Name = "RMKontrolaCijenaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMKontrolaCijenaForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRabat0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVPCRazlicit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazlikaNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazlikaVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazlikaMPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMINMARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPCZadnja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPUSTZadnji As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPCNETOZadnja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkRabat0 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVPCRazlicit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_FC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarzaPosto As DevExpress.XtraGrid.Columns.GridColumn
End Class
