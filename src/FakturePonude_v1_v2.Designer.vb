<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FakturePonude_v1_v2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FakturePonude_v1_v2))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK_NABAVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPCZadnja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPUSTZadnji = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPCNETOZadnja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazlikaVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DATUMPRIJAVE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        resources.ApplyResources(Me.GCC, "GCC")
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colART_KATBR, Me.colART_JM, Me.colRMS_ULAZ, Me.colRMS_VPC, Me.colSKC_CIJENABEZ, Me.colRMS_MPC, Me.colSKC_CIJENASA, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colProizvodjac, Me.colART_RANG, Me.colART_MARKA, Me.colART_BREND, Me.colRMS_POPUSTPOS, Me.colRMZ_PARTNER, Me.colDOK, Me.colDATDOK, Me.colDATDOK_NABAVA, Me.colVPCZadnja, Me.colPOPUSTZadnji, Me.colVPCNETOZadnja, Me.colRMZ_DATDOK, Me.colRazlikaVPC, Me.colART_DATUMPRIJAVE, Me.colSTANJE})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsView.ShowGroupPanel = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colRMS_SIFRA, "colRMS_SIFRA")
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_NAZIV, "colART_NAZIV")
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_KATBR, "colART_KATBR")
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_JM, "colART_JM")
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colRMS_VPC, "colRMS_VPC")
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colSKC_CIJENABEZ, "colSKC_CIJENABEZ")
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colRMS_MPC, "colRMS_MPC")
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colSKC_CIJENASA, "colSKC_CIJENASA")
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colAGP_NAZIV, "colAGP_NAZIV")
        '
        'colProizvodjac
        '
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colProizvodjac, "colProizvodjac")
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_RANG, "colART_RANG")
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_MARKA, "colART_MARKA")
        '
        'colART_BREND
        '
        Me.colART_BREND.FieldName = "ART_BREND"
        Me.colART_BREND.Name = "colART_BREND"
        Me.colART_BREND.OptionsColumn.AllowEdit = False
        Me.colART_BREND.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_BREND, "colART_BREND")
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colRMS_POPUSTPOS, "colRMS_POPUSTPOS")
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.ShowInCustomizationForm = False
        '
        'colDOK
        '
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        '
        'colDATDOK
        '
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colDATDOK, "colDATDOK")
        '
        'colDATDOK_NABAVA
        '
        Me.colDATDOK_NABAVA.DisplayFormat.FormatString = "d"
        Me.colDATDOK_NABAVA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK_NABAVA.FieldName = "DATDOK_NABAVA"
        Me.colDATDOK_NABAVA.Name = "colDATDOK_NABAVA"
        Me.colDATDOK_NABAVA.OptionsColumn.AllowEdit = False
        Me.colDATDOK_NABAVA.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colDATDOK_NABAVA, "colDATDOK_NABAVA")
        '
        'colVPCZadnja
        '
        Me.colVPCZadnja.DisplayFormat.FormatString = "n2"
        Me.colVPCZadnja.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPCZadnja.FieldName = "VPCZadnja"
        Me.colVPCZadnja.Name = "colVPCZadnja"
        Me.colVPCZadnja.OptionsColumn.AllowEdit = False
        Me.colVPCZadnja.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colVPCZadnja, "colVPCZadnja")
        '
        'colPOPUSTZadnji
        '
        Me.colPOPUSTZadnji.DisplayFormat.FormatString = "n2"
        Me.colPOPUSTZadnji.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOPUSTZadnji.FieldName = "POPUSTZadnji"
        Me.colPOPUSTZadnji.Name = "colPOPUSTZadnji"
        Me.colPOPUSTZadnji.OptionsColumn.AllowEdit = False
        Me.colPOPUSTZadnji.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colPOPUSTZadnji, "colPOPUSTZadnji")
        '
        'colVPCNETOZadnja
        '
        Me.colVPCNETOZadnja.DisplayFormat.FormatString = "n2"
        Me.colVPCNETOZadnja.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPCNETOZadnja.FieldName = "VPCNETOZadnja"
        Me.colVPCNETOZadnja.Name = "colVPCNETOZadnja"
        Me.colVPCNETOZadnja.OptionsColumn.AllowEdit = False
        Me.colVPCNETOZadnja.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colVPCNETOZadnja, "colVPCNETOZadnja")
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        '
        'colRazlikaVPC
        '
        Me.colRazlikaVPC.DisplayFormat.FormatString = "n2"
        Me.colRazlikaVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRazlikaVPC.FieldName = "RazlikaVPC"
        Me.colRazlikaVPC.Name = "colRazlikaVPC"
        Me.colRazlikaVPC.OptionsColumn.AllowEdit = False
        Me.colRazlikaVPC.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colRazlikaVPC, "colRazlikaVPC")
        '
        'colART_DATUMPRIJAVE
        '
        Me.colART_DATUMPRIJAVE.FieldName = "ART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.GroupFormat.FormatString = "d"
        Me.colART_DATUMPRIJAVE.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colART_DATUMPRIJAVE.Name = "colART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowEdit = False
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colART_DATUMPRIJAVE, "colART_DATUMPRIJAVE")
        '
        'colSTANJE
        '
        Me.colSTANJE.DisplayFormat.FormatString = "n2"
        Me.colSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJE.FieldName = "STANJE"
        Me.colSTANJE.Name = "colSTANJE"
        Me.colSTANJE.OptionsColumn.AllowEdit = False
        Me.colSTANJE.OptionsColumn.AllowFocus = False
        resources.ApplyResources(Me.colSTANJE, "colSTANJE")
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Name = "btnPrint"
        '
        'btnIzlaz
        '
        resources.ApplyResources(Me.btnIzlaz, "btnIzlaz")
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Name = "btnIzlaz"
        '
        'btnExport
        '
        resources.ApplyResources(Me.btnExport, "btnExport")
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.Name = "btnExport"
        '
        'cboOpcije
        '
        resources.ApplyResources(Me.cboOpcije, "cboOpcije")
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = CType(resources.GetObject("cboOpcije.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboOpcije.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboOpcije.Properties.DropDownRows = 8
        Me.cboOpcije.Properties.NullText = resources.GetString("cboOpcije.Properties.NullText")
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = resources.GetString("PrintGControl.ExportOptions.Html.Title")
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("PrintGControl.ExportOptions.Pdf.DocumentOptions.Application")
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("PrintGControl.ExportOptions.Pdf.DocumentOptions.Author")
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("PrintGControl.ExportOptions.Pdf.DocumentOptions.Title")
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCC
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'FakturePonude_v1_v2
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GCC)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FakturePonude_v1_v2"
        Me.ShowInTaskbar = False
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_BREND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK_NABAVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPCZadnja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPUSTZadnji As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPCNETOZadnja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazlikaVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_DATUMPRIJAVE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTANJE As DevExpress.XtraGrid.Columns.GridColumn
End Class
