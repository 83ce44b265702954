Partial Class PlateStatistikaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateStatistikaForm))
        Me.PivotGrid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colSIFRA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colJMBG = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZAPOSLENI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOPCINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSIFOPCINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVLASNIK = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOBRJED = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKOEF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMRGOD = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMJESEC = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODINA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDIO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colENTITET = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPIOF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZDRF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNEZF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPORN = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPORV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBRUTOII = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMASA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDOPRINOSIF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPIO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZDR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNEZ = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDOPRINOSI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPIOR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPIODOD = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZDRR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNEZR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDJER = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPOR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKOEFPOREZ = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSATI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBRUTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNETO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDODACI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOBUSTAVE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCASH = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDOPRINOSIR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colREGIJA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colLK = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colULICA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZIP = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTEL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMOB = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colEMAIL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRODITELJ = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRACUN = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colODJEL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRADNOMJESTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBANKA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDIREKTOR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKONTAKT = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZANIMANJE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSTRUCNASPREMA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSPOL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBROJDJECE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBRACNOSTANJE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDATROD = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZDRBROJ = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKOEFPLACE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDODATNIKOEF = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDOSAO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOTISAO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBENEFICIRANI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBENEFICIRANISTEPEN = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBENEFICIRANISIFRA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTIP = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODDOSAO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODOTISAO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODROD = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colKVARTAL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.btnCustom = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TPKadrovska = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBrisi1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUcitaj1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCSV1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpKadrovska = New DevExpress.XtraEditors.LookUpEdit()
        Me.TPOsnovice = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBrisi2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUcitaj2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCSV2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpOsnovice = New DevExpress.XtraEditors.LookUpEdit()
        Me.PivotOsnovice = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colOSNOVICA2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZAPOSLENI2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGODINA2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMJESEC2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSATI2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBRUTO2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSTOPA2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOBRJED2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colDIO2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.TPDodaci = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBrisi3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUcitaj3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCSV3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpDodaci = New DevExpress.XtraEditors.LookUpEdit()
        Me.PivotDodaci = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colDodatak3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZaposleni3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGodina3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMjesec3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colIznos3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMI3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colRACUN3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colOBRJED3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.TPObustave = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBrisi4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUcitaj4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCSV4 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpObustave = New DevExpress.XtraEditors.LookUpEdit()
        Me.PivotObustave = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.colObustava4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colZaposleni4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colGodina4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMjesec4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colIznos4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotPrint = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponent2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponent3 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponent4 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.colODJEL3 = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TPKadrovska.SuspendLayout()
        CType(Me.LookUpKadrovska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPOsnovice.SuspendLayout()
        CType(Me.LookUpOsnovice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotOsnovice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDodaci.SuspendLayout()
        CType(Me.LookUpDodaci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotDodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPObustave.SuspendLayout()
        CType(Me.LookUpObustave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotObustave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGrid
        '
        Me.PivotGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PivotGrid.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colSIFRA, Me.colJMBG, Me.colZAPOSLENI, Me.colOPCINA, Me.colSIFOPCINA, Me.colVLASNIK, Me.colOBRJED, Me.colKOEF, Me.colMRGOD, Me.colMJESEC, Me.colGODINA, Me.colDIO, Me.colENTITET, Me.colPIOF, Me.colZDRF, Me.colNEZF, Me.colPORN, Me.colPORV, Me.colBRUTOII, Me.colMASA, Me.colDOPRINOSIF, Me.colPIO, Me.colZDR, Me.colNEZ, Me.colDOPRINOSI, Me.colPIOR, Me.colPIODOD, Me.colZDRR, Me.colNEZR, Me.colDJER, Me.colPOR, Me.colKOEFPOREZ, Me.colVI, Me.colSATI, Me.colBRUTO, Me.colNETO, Me.colDODACI, Me.colOBUSTAVE, Me.colCASH, Me.colDOPRINOSIR, Me.colREGIJA, Me.colLK, Me.colULICA, Me.colZIP, Me.colTEL, Me.colMOB, Me.colEMAIL, Me.colRODITELJ, Me.colRACUN, Me.colODJEL, Me.colRADNOMJESTO, Me.colBANKA, Me.colDIREKTOR, Me.colKONTAKT, Me.colZANIMANJE, Me.colSTRUCNASPREMA, Me.colSPOL, Me.colBROJDJECE, Me.colBRACNOSTANJE, Me.colDATROD, Me.colZDRBROJ, Me.colKOEFPLACE, Me.colDODATNIKOEF, Me.colDOSAO, Me.colOTISAO, Me.colBENEFICIRANI, Me.colBENEFICIRANISTEPEN, Me.colBENEFICIRANISIFRA, Me.colTIP, Me.colGODDOSAO, Me.colGODOTISAO, Me.colGODROD, Me.colKVARTAL})
        Me.PivotGrid.Location = New System.Drawing.Point(3, 38)
        Me.PivotGrid.Name = "PivotGrid"
        Me.PivotGrid.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotGrid.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotGrid.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotGrid.OptionsPrint.PageSettings.Landscape = True
        Me.PivotGrid.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotGrid.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotGrid.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGrid.Size = New System.Drawing.Size(863, 381)
        Me.PivotGrid.TabIndex = 0
        '
        'colSIFRA
        '
        Me.colSIFRA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colSIFRA.AreaIndex = 0
        Me.colSIFRA.FieldName = "SIFRA"
        Me.colSIFRA.Name = "colSIFRA"
        Me.colSIFRA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'colJMBG
        '
        Me.colJMBG.AreaIndex = 0
        Me.colJMBG.FieldName = "JMBG"
        Me.colJMBG.Name = "colJMBG"
        Me.colJMBG.Visible = False
        '
        'colZAPOSLENI
        '
        Me.colZAPOSLENI.AreaIndex = 0
        Me.colZAPOSLENI.FieldName = "ZAPOSLENI"
        Me.colZAPOSLENI.Name = "colZAPOSLENI"
        Me.colZAPOSLENI.Visible = False
        '
        'colOPCINA
        '
        Me.colOPCINA.AreaIndex = 0
        Me.colOPCINA.FieldName = "OPCINA"
        Me.colOPCINA.Name = "colOPCINA"
        Me.colOPCINA.Visible = False
        '
        'colSIFOPCINA
        '
        Me.colSIFOPCINA.AreaIndex = 0
        Me.colSIFOPCINA.FieldName = "SIFOPCINA"
        Me.colSIFOPCINA.Name = "colSIFOPCINA"
        Me.colSIFOPCINA.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colSIFOPCINA.Visible = False
        '
        'colVLASNIK
        '
        Me.colVLASNIK.AreaIndex = 0
        Me.colVLASNIK.FieldName = "VLASNIK"
        Me.colVLASNIK.Name = "colVLASNIK"
        Me.colVLASNIK.Visible = False
        '
        'colOBRJED
        '
        Me.colOBRJED.AreaIndex = 0
        Me.colOBRJED.FieldName = "OBRJED"
        Me.colOBRJED.Name = "colOBRJED"
        Me.colOBRJED.Visible = False
        '
        'colKOEF
        '
        Me.colKOEF.AreaIndex = 0
        Me.colKOEF.FieldName = "KOEF"
        Me.colKOEF.Name = "colKOEF"
        Me.colKOEF.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colKOEF.Visible = False
        '
        'colMRGOD
        '
        Me.colMRGOD.AreaIndex = 0
        Me.colMRGOD.FieldName = "MRGOD"
        Me.colMRGOD.Name = "colMRGOD"
        Me.colMRGOD.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMRGOD.Visible = False
        '
        'colMJESEC
        '
        Me.colMJESEC.AreaIndex = 1
        Me.colMJESEC.FieldName = "MJESEC"
        Me.colMJESEC.Name = "colMJESEC"
        Me.colMJESEC.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMJESEC.Visible = False
        '
        'colGODINA
        '
        Me.colGODINA.AreaIndex = 0
        Me.colGODINA.FieldName = "GODINA"
        Me.colGODINA.Name = "colGODINA"
        Me.colGODINA.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colGODINA.Visible = False
        '
        'colDIO
        '
        Me.colDIO.AreaIndex = 0
        Me.colDIO.FieldName = "DIO"
        Me.colDIO.Name = "colDIO"
        Me.colDIO.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colDIO.Visible = False
        '
        'colENTITET
        '
        Me.colENTITET.AreaIndex = 0
        Me.colENTITET.FieldName = "ENTITET"
        Me.colENTITET.Name = "colENTITET"
        Me.colENTITET.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colENTITET.Visible = False
        '
        'colPIOF
        '
        Me.colPIOF.AreaIndex = 0
        Me.colPIOF.CellFormat.FormatString = "n2"
        Me.colPIOF.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOF.FieldName = "PIOF"
        Me.colPIOF.GrandTotalCellFormat.FormatString = "n2"
        Me.colPIOF.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOF.Name = "colPIOF"
        Me.colPIOF.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colPIOF.TotalCellFormat.FormatString = "n2"
        Me.colPIOF.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOF.TotalValueFormat.FormatString = "n2"
        Me.colPIOF.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOF.ValueFormat.FormatString = "n2"
        Me.colPIOF.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOF.Visible = False
        '
        'colZDRF
        '
        Me.colZDRF.AreaIndex = 0
        Me.colZDRF.CellFormat.FormatString = "n2"
        Me.colZDRF.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRF.FieldName = "ZDRF"
        Me.colZDRF.GrandTotalCellFormat.FormatString = "n2"
        Me.colZDRF.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRF.Name = "colZDRF"
        Me.colZDRF.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colZDRF.TotalCellFormat.FormatString = "n2"
        Me.colZDRF.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRF.TotalValueFormat.FormatString = "n2"
        Me.colZDRF.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRF.ValueFormat.FormatString = "n2"
        Me.colZDRF.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRF.Visible = False
        '
        'colNEZF
        '
        Me.colNEZF.AreaIndex = 0
        Me.colNEZF.CellFormat.FormatString = "n2"
        Me.colNEZF.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZF.FieldName = "NEZF"
        Me.colNEZF.GrandTotalCellFormat.FormatString = "n2"
        Me.colNEZF.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZF.Name = "colNEZF"
        Me.colNEZF.TotalCellFormat.FormatString = "n2"
        Me.colNEZF.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZF.TotalValueFormat.FormatString = "n2"
        Me.colNEZF.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZF.ValueFormat.FormatString = "n2"
        Me.colNEZF.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZF.Visible = False
        '
        'colPORN
        '
        Me.colPORN.AreaIndex = 0
        Me.colPORN.CellFormat.FormatString = "n2"
        Me.colPORN.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORN.FieldName = "PORN"
        Me.colPORN.GrandTotalCellFormat.FormatString = "n2"
        Me.colPORN.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORN.Name = "colPORN"
        Me.colPORN.TotalCellFormat.FormatString = "n2"
        Me.colPORN.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORN.TotalValueFormat.FormatString = "n2"
        Me.colPORN.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORN.ValueFormat.FormatString = "n2"
        Me.colPORN.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORN.Visible = False
        '
        'colPORV
        '
        Me.colPORV.AreaIndex = 0
        Me.colPORV.CellFormat.FormatString = "n2"
        Me.colPORV.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORV.FieldName = "PORV"
        Me.colPORV.GrandTotalCellFormat.FormatString = "n2"
        Me.colPORV.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORV.Name = "colPORV"
        Me.colPORV.TotalCellFormat.FormatString = "n2"
        Me.colPORV.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORV.TotalValueFormat.FormatString = "n2"
        Me.colPORV.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORV.ValueFormat.FormatString = "n2"
        Me.colPORV.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPORV.Visible = False
        '
        'colBRUTOII
        '
        Me.colBRUTOII.AreaIndex = 0
        Me.colBRUTOII.CellFormat.FormatString = "n2"
        Me.colBRUTOII.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTOII.FieldName = "BRUTOII"
        Me.colBRUTOII.GrandTotalCellFormat.FormatString = "n2"
        Me.colBRUTOII.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTOII.Name = "colBRUTOII"
        Me.colBRUTOII.TotalCellFormat.FormatString = "n2"
        Me.colBRUTOII.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTOII.TotalValueFormat.FormatString = "n2"
        Me.colBRUTOII.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTOII.ValueFormat.FormatString = "n2"
        Me.colBRUTOII.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTOII.Visible = False
        '
        'colMASA
        '
        Me.colMASA.AreaIndex = 0
        Me.colMASA.CellFormat.FormatString = "n2"
        Me.colMASA.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASA.FieldName = "MASA"
        Me.colMASA.GrandTotalCellFormat.FormatString = "n2"
        Me.colMASA.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASA.Name = "colMASA"
        Me.colMASA.TotalCellFormat.FormatString = "n2"
        Me.colMASA.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASA.TotalValueFormat.FormatString = "n2"
        Me.colMASA.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASA.ValueFormat.FormatString = "n2"
        Me.colMASA.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASA.Visible = False
        '
        'colDOPRINOSIF
        '
        Me.colDOPRINOSIF.AreaIndex = 0
        Me.colDOPRINOSIF.CellFormat.FormatString = "n2"
        Me.colDOPRINOSIF.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIF.FieldName = "DOPRINOSIF"
        Me.colDOPRINOSIF.GrandTotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSIF.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIF.Name = "colDOPRINOSIF"
        Me.colDOPRINOSIF.TotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSIF.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIF.TotalValueFormat.FormatString = "n2"
        Me.colDOPRINOSIF.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIF.ValueFormat.FormatString = "n2"
        Me.colDOPRINOSIF.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIF.Visible = False
        '
        'colPIO
        '
        Me.colPIO.AreaIndex = 0
        Me.colPIO.CellFormat.FormatString = "n2"
        Me.colPIO.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIO.FieldName = "PIO"
        Me.colPIO.GrandTotalCellFormat.FormatString = "n2"
        Me.colPIO.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIO.Name = "colPIO"
        Me.colPIO.TotalCellFormat.FormatString = "n2"
        Me.colPIO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIO.TotalValueFormat.FormatString = "n2"
        Me.colPIO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIO.ValueFormat.FormatString = "n2"
        Me.colPIO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIO.Visible = False
        '
        'colZDR
        '
        Me.colZDR.AreaIndex = 0
        Me.colZDR.CellFormat.FormatString = "n2"
        Me.colZDR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDR.FieldName = "ZDR"
        Me.colZDR.GrandTotalCellFormat.FormatString = "n2"
        Me.colZDR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDR.Name = "colZDR"
        Me.colZDR.TotalCellFormat.FormatString = "n2"
        Me.colZDR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDR.TotalValueFormat.FormatString = "n2"
        Me.colZDR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDR.ValueFormat.FormatString = "n2"
        Me.colZDR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDR.Visible = False
        '
        'colNEZ
        '
        Me.colNEZ.AreaIndex = 0
        Me.colNEZ.CellFormat.FormatString = "n2"
        Me.colNEZ.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZ.FieldName = "NEZ"
        Me.colNEZ.GrandTotalCellFormat.FormatString = "n2"
        Me.colNEZ.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZ.Name = "colNEZ"
        Me.colNEZ.TotalCellFormat.FormatString = "n2"
        Me.colNEZ.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZ.TotalValueFormat.FormatString = "n2"
        Me.colNEZ.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZ.ValueFormat.FormatString = "n2"
        Me.colNEZ.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZ.Visible = False
        '
        'colDOPRINOSI
        '
        Me.colDOPRINOSI.AreaIndex = 0
        Me.colDOPRINOSI.CellFormat.FormatString = "n2"
        Me.colDOPRINOSI.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSI.FieldName = "DOPRINOSI"
        Me.colDOPRINOSI.GrandTotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSI.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSI.Name = "colDOPRINOSI"
        Me.colDOPRINOSI.TotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSI.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSI.TotalValueFormat.FormatString = "n2"
        Me.colDOPRINOSI.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSI.ValueFormat.FormatString = "n2"
        Me.colDOPRINOSI.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSI.Visible = False
        '
        'colPIOR
        '
        Me.colPIOR.AreaIndex = 0
        Me.colPIOR.CellFormat.FormatString = "n2"
        Me.colPIOR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOR.FieldName = "PIOR"
        Me.colPIOR.GrandTotalCellFormat.FormatString = "n2"
        Me.colPIOR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOR.Name = "colPIOR"
        Me.colPIOR.TotalCellFormat.FormatString = "n2"
        Me.colPIOR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOR.TotalValueFormat.FormatString = "n2"
        Me.colPIOR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOR.ValueFormat.FormatString = "n2"
        Me.colPIOR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIOR.Visible = False
        '
        'colPIODOD
        '
        Me.colPIODOD.AreaIndex = 0
        Me.colPIODOD.CellFormat.FormatString = "n2"
        Me.colPIODOD.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIODOD.FieldName = "PIODOD"
        Me.colPIODOD.GrandTotalCellFormat.FormatString = "n2"
        Me.colPIODOD.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIODOD.Name = "colPIODOD"
        Me.colPIODOD.TotalCellFormat.FormatString = "n2"
        Me.colPIODOD.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIODOD.TotalValueFormat.FormatString = "n2"
        Me.colPIODOD.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIODOD.ValueFormat.FormatString = "n2"
        Me.colPIODOD.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPIODOD.Visible = False
        '
        'colZDRR
        '
        Me.colZDRR.AreaIndex = 0
        Me.colZDRR.CellFormat.FormatString = "n2"
        Me.colZDRR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRR.FieldName = "ZDRR"
        Me.colZDRR.GrandTotalCellFormat.FormatString = "n2"
        Me.colZDRR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRR.Name = "colZDRR"
        Me.colZDRR.TotalCellFormat.FormatString = "n2"
        Me.colZDRR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRR.TotalValueFormat.FormatString = "n2"
        Me.colZDRR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRR.ValueFormat.FormatString = "n2"
        Me.colZDRR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZDRR.Visible = False
        '
        'colNEZR
        '
        Me.colNEZR.CellFormat.FormatString = "n2"
        Me.colNEZR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZR.FieldName = "NEZR"
        Me.colNEZR.GrandTotalCellFormat.FormatString = "n2"
        Me.colNEZR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZR.Name = "colNEZR"
        Me.colNEZR.TotalCellFormat.FormatString = "n2"
        Me.colNEZR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZR.TotalValueFormat.FormatString = "n2"
        Me.colNEZR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZR.ValueFormat.FormatString = "n2"
        Me.colNEZR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNEZR.Visible = False
        '
        'colDJER
        '
        Me.colDJER.CellFormat.FormatString = "n2"
        Me.colDJER.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDJER.FieldName = "DJER"
        Me.colDJER.GrandTotalCellFormat.FormatString = "n2"
        Me.colDJER.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDJER.Name = "colDJER"
        Me.colDJER.TotalCellFormat.FormatString = "n2"
        Me.colDJER.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDJER.TotalValueFormat.FormatString = "n2"
        Me.colDJER.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDJER.ValueFormat.FormatString = "n2"
        Me.colDJER.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDJER.Visible = False
        '
        'colPOR
        '
        Me.colPOR.CellFormat.FormatString = "n2"
        Me.colPOR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOR.FieldName = "POR"
        Me.colPOR.GrandTotalCellFormat.FormatString = "n2"
        Me.colPOR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOR.Name = "colPOR"
        Me.colPOR.TotalCellFormat.FormatString = "n2"
        Me.colPOR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOR.TotalValueFormat.FormatString = "n2"
        Me.colPOR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOR.ValueFormat.FormatString = "n2"
        Me.colPOR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOR.Visible = False
        '
        'colKOEFPOREZ
        '
        Me.colKOEFPOREZ.CellFormat.FormatString = "n2"
        Me.colKOEFPOREZ.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEFPOREZ.FieldName = "KOEFPOREZ"
        Me.colKOEFPOREZ.GrandTotalCellFormat.FormatString = "n2"
        Me.colKOEFPOREZ.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEFPOREZ.Name = "colKOEFPOREZ"
        Me.colKOEFPOREZ.TotalCellFormat.FormatString = "n2"
        Me.colKOEFPOREZ.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEFPOREZ.TotalValueFormat.FormatString = "n2"
        Me.colKOEFPOREZ.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEFPOREZ.ValueFormat.FormatString = "n2"
        Me.colKOEFPOREZ.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEFPOREZ.Visible = False
        '
        'colVI
        '
        Me.colVI.FieldName = "VI"
        Me.colVI.Name = "colVI"
        Me.colVI.Visible = False
        '
        'colSATI
        '
        Me.colSATI.CellFormat.FormatString = "n2"
        Me.colSATI.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI.FieldName = "SATI"
        Me.colSATI.GrandTotalCellFormat.FormatString = "n2"
        Me.colSATI.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI.Name = "colSATI"
        Me.colSATI.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colSATI.TotalCellFormat.FormatString = "n2"
        Me.colSATI.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI.TotalValueFormat.FormatString = "n2"
        Me.colSATI.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI.ValueFormat.FormatString = "n2"
        Me.colSATI.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI.Visible = False
        '
        'colBRUTO
        '
        Me.colBRUTO.CellFormat.FormatString = "n2"
        Me.colBRUTO.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO.FieldName = "BRUTO"
        Me.colBRUTO.GrandTotalCellFormat.FormatString = "n2"
        Me.colBRUTO.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO.Name = "colBRUTO"
        Me.colBRUTO.TotalCellFormat.FormatString = "n2"
        Me.colBRUTO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO.TotalValueFormat.FormatString = "n2"
        Me.colBRUTO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO.ValueFormat.FormatString = "n2"
        Me.colBRUTO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO.Visible = False
        '
        'colNETO
        '
        Me.colNETO.CellFormat.FormatString = "n2"
        Me.colNETO.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO.FieldName = "NETO"
        Me.colNETO.GrandTotalCellFormat.FormatString = "n2"
        Me.colNETO.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO.Name = "colNETO"
        Me.colNETO.TotalCellFormat.FormatString = "n2"
        Me.colNETO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO.TotalValueFormat.FormatString = "n2"
        Me.colNETO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO.ValueFormat.FormatString = "n2"
        Me.colNETO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO.Visible = False
        '
        'colDODACI
        '
        Me.colDODACI.CellFormat.FormatString = "n2"
        Me.colDODACI.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDODACI.FieldName = "DODACI"
        Me.colDODACI.GrandTotalCellFormat.FormatString = "n2"
        Me.colDODACI.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDODACI.Name = "colDODACI"
        Me.colDODACI.TotalCellFormat.FormatString = "n2"
        Me.colDODACI.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDODACI.TotalValueFormat.FormatString = "n2"
        Me.colDODACI.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDODACI.ValueFormat.FormatString = "n2"
        Me.colDODACI.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDODACI.Visible = False
        '
        'colOBUSTAVE
        '
        Me.colOBUSTAVE.CellFormat.FormatString = "n2"
        Me.colOBUSTAVE.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOBUSTAVE.FieldName = "OBUSTAVE"
        Me.colOBUSTAVE.GrandTotalCellFormat.FormatString = "n2"
        Me.colOBUSTAVE.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOBUSTAVE.Name = "colOBUSTAVE"
        Me.colOBUSTAVE.TotalCellFormat.FormatString = "n2"
        Me.colOBUSTAVE.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOBUSTAVE.TotalValueFormat.FormatString = "n2"
        Me.colOBUSTAVE.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOBUSTAVE.ValueFormat.FormatString = "n2"
        Me.colOBUSTAVE.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOBUSTAVE.Visible = False
        '
        'colCASH
        '
        Me.colCASH.CellFormat.FormatString = "n2"
        Me.colCASH.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH.FieldName = "CASH"
        Me.colCASH.GrandTotalCellFormat.FormatString = "n2"
        Me.colCASH.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH.Name = "colCASH"
        Me.colCASH.TotalCellFormat.FormatString = "n2"
        Me.colCASH.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH.TotalValueFormat.FormatString = "n2"
        Me.colCASH.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH.ValueFormat.FormatString = "n2"
        Me.colCASH.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH.Visible = False
        '
        'colDOPRINOSIR
        '
        Me.colDOPRINOSIR.AreaIndex = 0
        Me.colDOPRINOSIR.CellFormat.FormatString = "n2"
        Me.colDOPRINOSIR.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIR.FieldName = "DOPRINOSIR"
        Me.colDOPRINOSIR.GrandTotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSIR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIR.Name = "colDOPRINOSIR"
        Me.colDOPRINOSIR.TotalCellFormat.FormatString = "n2"
        Me.colDOPRINOSIR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIR.TotalValueFormat.FormatString = "n2"
        Me.colDOPRINOSIR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIR.ValueFormat.FormatString = "n2"
        Me.colDOPRINOSIR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOPRINOSIR.Visible = False
        '
        'colREGIJA
        '
        Me.colREGIJA.AreaIndex = 0
        Me.colREGIJA.FieldName = "REGIJA"
        Me.colREGIJA.Name = "colREGIJA"
        Me.colREGIJA.Visible = False
        '
        'colLK
        '
        Me.colLK.AreaIndex = 0
        Me.colLK.FieldName = "LK"
        Me.colLK.Name = "colLK"
        Me.colLK.Visible = False
        '
        'colULICA
        '
        Me.colULICA.FieldName = "ULICA"
        Me.colULICA.Name = "colULICA"
        Me.colULICA.Visible = False
        '
        'colZIP
        '
        Me.colZIP.FieldName = "ZIP"
        Me.colZIP.Name = "colZIP"
        Me.colZIP.Visible = False
        '
        'colTEL
        '
        Me.colTEL.FieldName = "TEL"
        Me.colTEL.Name = "colTEL"
        Me.colTEL.Visible = False
        '
        'colMOB
        '
        Me.colMOB.AreaIndex = 0
        Me.colMOB.FieldName = "MOB"
        Me.colMOB.Name = "colMOB"
        Me.colMOB.Visible = False
        '
        'colEMAIL
        '
        Me.colEMAIL.FieldName = "EMAIL"
        Me.colEMAIL.Name = "colEMAIL"
        Me.colEMAIL.Visible = False
        '
        'colRODITELJ
        '
        Me.colRODITELJ.FieldName = "RODITELJ"
        Me.colRODITELJ.Name = "colRODITELJ"
        Me.colRODITELJ.Visible = False
        '
        'colRACUN
        '
        Me.colRACUN.FieldName = "RACUN"
        Me.colRACUN.Name = "colRACUN"
        Me.colRACUN.Visible = False
        '
        'colODJEL
        '
        Me.colODJEL.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colODJEL.AreaIndex = 0
        Me.colODJEL.FieldName = "ODJEL"
        Me.colODJEL.Name = "colODJEL"
        '
        'colRADNOMJESTO
        '
        Me.colRADNOMJESTO.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colRADNOMJESTO.AreaIndex = 0
        Me.colRADNOMJESTO.FieldName = "RADNOMJESTO"
        Me.colRADNOMJESTO.Name = "colRADNOMJESTO"
        '
        'colBANKA
        '
        Me.colBANKA.AreaIndex = 0
        Me.colBANKA.FieldName = "BANKA"
        Me.colBANKA.Name = "colBANKA"
        Me.colBANKA.Visible = False
        '
        'colDIREKTOR
        '
        Me.colDIREKTOR.FieldName = "DIREKTOR"
        Me.colDIREKTOR.Name = "colDIREKTOR"
        Me.colDIREKTOR.Visible = False
        '
        'colKONTAKT
        '
        Me.colKONTAKT.FieldName = "KONTAKT"
        Me.colKONTAKT.Name = "colKONTAKT"
        Me.colKONTAKT.Visible = False
        '
        'colZANIMANJE
        '
        Me.colZANIMANJE.FieldName = "ZANIMANJE"
        Me.colZANIMANJE.Name = "colZANIMANJE"
        Me.colZANIMANJE.Visible = False
        '
        'colSTRUCNASPREMA
        '
        Me.colSTRUCNASPREMA.AreaIndex = 0
        Me.colSTRUCNASPREMA.FieldName = "STRUCNASPREMA"
        Me.colSTRUCNASPREMA.Name = "colSTRUCNASPREMA"
        Me.colSTRUCNASPREMA.Visible = False
        '
        'colSPOL
        '
        Me.colSPOL.FieldName = "SPOL"
        Me.colSPOL.Name = "colSPOL"
        Me.colSPOL.Visible = False
        '
        'colBROJDJECE
        '
        Me.colBROJDJECE.FieldName = "BROJDJECE"
        Me.colBROJDJECE.Name = "colBROJDJECE"
        Me.colBROJDJECE.Visible = False
        '
        'colBRACNOSTANJE
        '
        Me.colBRACNOSTANJE.FieldName = "BRACNOSTANJE"
        Me.colBRACNOSTANJE.Name = "colBRACNOSTANJE"
        Me.colBRACNOSTANJE.Visible = False
        '
        'colDATROD
        '
        Me.colDATROD.FieldName = "DATROD"
        Me.colDATROD.Name = "colDATROD"
        Me.colDATROD.Visible = False
        '
        'colZDRBROJ
        '
        Me.colZDRBROJ.AreaIndex = 0
        Me.colZDRBROJ.FieldName = "ZDRBROJ"
        Me.colZDRBROJ.Name = "colZDRBROJ"
        Me.colZDRBROJ.Visible = False
        '
        'colKOEFPLACE
        '
        Me.colKOEFPLACE.FieldName = "KOEFPLACE"
        Me.colKOEFPLACE.Name = "colKOEFPLACE"
        Me.colKOEFPLACE.Visible = False
        '
        'colDODATNIKOEF
        '
        Me.colDODATNIKOEF.FieldName = "DODATNIKOEF"
        Me.colDODATNIKOEF.Name = "colDODATNIKOEF"
        Me.colDODATNIKOEF.Visible = False
        '
        'colDOSAO
        '
        Me.colDOSAO.FieldName = "DOSAO"
        Me.colDOSAO.Name = "colDOSAO"
        Me.colDOSAO.Visible = False
        '
        'colOTISAO
        '
        Me.colOTISAO.FieldName = "OTISAO"
        Me.colOTISAO.Name = "colOTISAO"
        Me.colOTISAO.Visible = False
        '
        'colBENEFICIRANI
        '
        Me.colBENEFICIRANI.FieldName = "BENEFICIRANI"
        Me.colBENEFICIRANI.Name = "colBENEFICIRANI"
        Me.colBENEFICIRANI.Visible = False
        '
        'colBENEFICIRANISTEPEN
        '
        Me.colBENEFICIRANISTEPEN.FieldName = "BENEFICIRANISTEPEN"
        Me.colBENEFICIRANISTEPEN.Name = "colBENEFICIRANISTEPEN"
        Me.colBENEFICIRANISTEPEN.Visible = False
        '
        'colBENEFICIRANISIFRA
        '
        Me.colBENEFICIRANISIFRA.AreaIndex = 0
        Me.colBENEFICIRANISIFRA.FieldName = "BENEFICIRANISIFRA"
        Me.colBENEFICIRANISIFRA.Name = "colBENEFICIRANISIFRA"
        '
        'colTIP
        '
        Me.colTIP.FieldName = "TIP"
        Me.colTIP.Name = "colTIP"
        Me.colTIP.Visible = False
        '
        'colGODDOSAO
        '
        Me.colGODDOSAO.FieldName = "GODDOSAO"
        Me.colGODDOSAO.Name = "colGODDOSAO"
        Me.colGODDOSAO.Visible = False
        '
        'colGODOTISAO
        '
        Me.colGODOTISAO.FieldName = "GODOTISAO"
        Me.colGODOTISAO.Name = "colGODOTISAO"
        Me.colGODOTISAO.Visible = False
        '
        'colGODROD
        '
        Me.colGODROD.FieldName = "GODROD"
        Me.colGODROD.Name = "colGODROD"
        Me.colGODROD.Visible = False
        '
        'colKVARTAL
        '
        Me.colKVARTAL.FieldName = "KVARTAL"
        Me.colKVARTAL.Name = "colKVARTAL"
        Me.colKVARTAL.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colKVARTAL.Visible = False
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 468)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 7
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(789, 468)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnCustom
        '
        Me.btnCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCustom.Location = New System.Drawing.Point(714, 468)
        Me.btnCustom.Name = "btnCustom"
        Me.btnCustom.Size = New System.Drawing.Size(60, 32)
        Me.btnCustom.TabIndex = 10
        Me.btnCustom.Text = "..."
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TPKadrovska
        Me.XtraTabControl1.Size = New System.Drawing.Size(873, 446)
        Me.XtraTabControl1.TabIndex = 11
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TPKadrovska, Me.TPOsnovice, Me.TPDodaci, Me.TPObustave})
        '
        'TPKadrovska
        '
        Me.TPKadrovska.Controls.Add(Me.btnBrisi1)
        Me.TPKadrovska.Controls.Add(Me.btnUcitaj1)
        Me.TPKadrovska.Controls.Add(Me.btnSnimi1)
        Me.TPKadrovska.Controls.Add(Me.btnCSV1)
        Me.TPKadrovska.Controls.Add(Me.LookUpKadrovska)
        Me.TPKadrovska.Controls.Add(Me.PivotGrid)
        Me.TPKadrovska.Name = "TPKadrovska"
        Me.TPKadrovska.Size = New System.Drawing.Size(871, 421)
        Me.TPKadrovska.Text = "XtraTabPage1"
        '
        'btnBrisi1
        '
        Me.btnBrisi1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi1.Location = New System.Drawing.Point(736, 4)
        Me.btnBrisi1.Name = "btnBrisi1"
        Me.btnBrisi1.Size = New System.Drawing.Size(60, 28)
        Me.btnBrisi1.TabIndex = 44
        Me.btnBrisi1.Text = "briši"
        '
        'btnUcitaj1
        '
        Me.btnUcitaj1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj1.Location = New System.Drawing.Point(670, 4)
        Me.btnUcitaj1.Name = "btnUcitaj1"
        Me.btnUcitaj1.Size = New System.Drawing.Size(60, 28)
        Me.btnUcitaj1.TabIndex = 43
        Me.btnUcitaj1.Text = "učitaj"
        '
        'btnSnimi1
        '
        Me.btnSnimi1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi1.Location = New System.Drawing.Point(604, 4)
        Me.btnSnimi1.Name = "btnSnimi1"
        Me.btnSnimi1.Size = New System.Drawing.Size(60, 28)
        Me.btnSnimi1.TabIndex = 42
        Me.btnSnimi1.Text = "snimi"
        '
        'btnCSV1
        '
        Me.btnCSV1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV1.Location = New System.Drawing.Point(802, 4)
        Me.btnCSV1.Name = "btnCSV1"
        Me.btnCSV1.Size = New System.Drawing.Size(60, 28)
        Me.btnCSV1.TabIndex = 45
        Me.btnCSV1.Text = "CSV"
        '
        'LookUpKadrovska
        '
        Me.LookUpKadrovska.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpKadrovska.EnterMoveNextControl = True
        Me.LookUpKadrovska.Location = New System.Drawing.Point(253, 8)
        Me.LookUpKadrovska.Name = "LookUpKadrovska"
        Me.LookUpKadrovska.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpKadrovska.Properties.Appearance.Options.UseFont = True
        Me.LookUpKadrovska.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpKadrovska.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpKadrovska.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.LookUpKadrovska.Properties.DropDownRows = 10
        Me.LookUpKadrovska.Properties.ImmediatePopup = True
        Me.LookUpKadrovska.Properties.NullText = ""
        Me.LookUpKadrovska.Properties.ShowFooter = False
        Me.LookUpKadrovska.Properties.ShowHeader = False
        Me.LookUpKadrovska.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpKadrovska.Size = New System.Drawing.Size(345, 20)
        Me.LookUpKadrovska.TabIndex = 36
        '
        'TPOsnovice
        '
        Me.TPOsnovice.Controls.Add(Me.btnBrisi2)
        Me.TPOsnovice.Controls.Add(Me.btnUcitaj2)
        Me.TPOsnovice.Controls.Add(Me.btnSnimi2)
        Me.TPOsnovice.Controls.Add(Me.btnCSV2)
        Me.TPOsnovice.Controls.Add(Me.LookUpOsnovice)
        Me.TPOsnovice.Controls.Add(Me.PivotOsnovice)
        Me.TPOsnovice.Name = "TPOsnovice"
        Me.TPOsnovice.Size = New System.Drawing.Size(871, 421)
        Me.TPOsnovice.Text = "XtraTabPage2"
        '
        'btnBrisi2
        '
        Me.btnBrisi2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi2.Location = New System.Drawing.Point(738, 3)
        Me.btnBrisi2.Name = "btnBrisi2"
        Me.btnBrisi2.Size = New System.Drawing.Size(60, 28)
        Me.btnBrisi2.TabIndex = 49
        Me.btnBrisi2.Text = "briši"
        '
        'btnUcitaj2
        '
        Me.btnUcitaj2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj2.Location = New System.Drawing.Point(672, 3)
        Me.btnUcitaj2.Name = "btnUcitaj2"
        Me.btnUcitaj2.Size = New System.Drawing.Size(60, 28)
        Me.btnUcitaj2.TabIndex = 48
        Me.btnUcitaj2.Text = "učitaj"
        '
        'btnSnimi2
        '
        Me.btnSnimi2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi2.Location = New System.Drawing.Point(606, 3)
        Me.btnSnimi2.Name = "btnSnimi2"
        Me.btnSnimi2.Size = New System.Drawing.Size(60, 28)
        Me.btnSnimi2.TabIndex = 47
        Me.btnSnimi2.Text = "snimi"
        '
        'btnCSV2
        '
        Me.btnCSV2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV2.Location = New System.Drawing.Point(804, 3)
        Me.btnCSV2.Name = "btnCSV2"
        Me.btnCSV2.Size = New System.Drawing.Size(60, 28)
        Me.btnCSV2.TabIndex = 50
        Me.btnCSV2.Text = "CSV"
        '
        'LookUpOsnovice
        '
        Me.LookUpOsnovice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpOsnovice.EnterMoveNextControl = True
        Me.LookUpOsnovice.Location = New System.Drawing.Point(255, 7)
        Me.LookUpOsnovice.Name = "LookUpOsnovice"
        Me.LookUpOsnovice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpOsnovice.Properties.Appearance.Options.UseFont = True
        Me.LookUpOsnovice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpOsnovice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpOsnovice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.LookUpOsnovice.Properties.DropDownRows = 10
        Me.LookUpOsnovice.Properties.ImmediatePopup = True
        Me.LookUpOsnovice.Properties.NullText = ""
        Me.LookUpOsnovice.Properties.ShowFooter = False
        Me.LookUpOsnovice.Properties.ShowHeader = False
        Me.LookUpOsnovice.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpOsnovice.Size = New System.Drawing.Size(345, 20)
        Me.LookUpOsnovice.TabIndex = 46
        '
        'PivotOsnovice
        '
        Me.PivotOsnovice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotOsnovice.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colOSNOVICA2, Me.colZAPOSLENI2, Me.colGODINA2, Me.colMJESEC2, Me.colSATI2, Me.colBRUTO2, Me.colSTOPA2, Me.colOBRJED2, Me.colDIO2})
        Me.PivotOsnovice.Location = New System.Drawing.Point(3, 37)
        Me.PivotOsnovice.Name = "PivotOsnovice"
        Me.PivotOsnovice.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotOsnovice.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotOsnovice.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotOsnovice.OptionsPrint.PageSettings.Landscape = True
        Me.PivotOsnovice.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotOsnovice.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotOsnovice.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotOsnovice.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotOsnovice.Size = New System.Drawing.Size(862, 380)
        Me.PivotOsnovice.TabIndex = 0
        '
        'colOSNOVICA2
        '
        Me.colOSNOVICA2.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colOSNOVICA2.AreaIndex = 0
        Me.colOSNOVICA2.FieldName = "OSNOVICA"
        Me.colOSNOVICA2.Name = "colOSNOVICA2"
        '
        'colZAPOSLENI2
        '
        Me.colZAPOSLENI2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colZAPOSLENI2.AreaIndex = 0
        Me.colZAPOSLENI2.FieldName = "ZAPOSLENI"
        Me.colZAPOSLENI2.Name = "colZAPOSLENI2"
        '
        'colGODINA2
        '
        Me.colGODINA2.FieldName = "GODINA"
        Me.colGODINA2.Name = "colGODINA2"
        Me.colGODINA2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colGODINA2.Visible = False
        '
        'colMJESEC2
        '
        Me.colMJESEC2.FieldName = "MJESEC"
        Me.colMJESEC2.Name = "colMJESEC2"
        Me.colMJESEC2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMJESEC2.Visible = False
        '
        'colSATI2
        '
        Me.colSATI2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colSATI2.AreaIndex = 0
        Me.colSATI2.CellFormat.FormatString = "n2"
        Me.colSATI2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI2.FieldName = "SATI"
        Me.colSATI2.GrandTotalCellFormat.FormatString = "n2"
        Me.colSATI2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI2.Name = "colSATI2"
        Me.colSATI2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colSATI2.TotalCellFormat.FormatString = "n2"
        Me.colSATI2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI2.TotalValueFormat.FormatString = "n2"
        Me.colSATI2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATI2.ValueFormat.FormatString = "n2"
        Me.colSATI2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'colBRUTO2
        '
        Me.colBRUTO2.CellFormat.FormatString = "n2"
        Me.colBRUTO2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO2.FieldName = "BRUTO"
        Me.colBRUTO2.GrandTotalCellFormat.FormatString = "n2"
        Me.colBRUTO2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO2.Name = "colBRUTO2"
        Me.colBRUTO2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colBRUTO2.TotalCellFormat.FormatString = "n2"
        Me.colBRUTO2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO2.TotalValueFormat.FormatString = "n2"
        Me.colBRUTO2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO2.ValueFormat.FormatString = "n2"
        Me.colBRUTO2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBRUTO2.Visible = False
        '
        'colSTOPA2
        '
        Me.colSTOPA2.CellFormat.FormatString = "n2"
        Me.colSTOPA2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOPA2.FieldName = "STOPA"
        Me.colSTOPA2.GrandTotalCellFormat.FormatString = "n2"
        Me.colSTOPA2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOPA2.Name = "colSTOPA2"
        Me.colSTOPA2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colSTOPA2.TotalCellFormat.FormatString = "n2"
        Me.colSTOPA2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOPA2.TotalValueFormat.FormatString = "n2"
        Me.colSTOPA2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOPA2.ValueFormat.FormatString = "n2"
        Me.colSTOPA2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOPA2.Visible = False
        '
        'colOBRJED2
        '
        Me.colOBRJED2.AreaIndex = 0
        Me.colOBRJED2.FieldName = "OBRJED"
        Me.colOBRJED2.Name = "colOBRJED2"
        Me.colOBRJED2.Visible = False
        '
        'colDIO2
        '
        Me.colDIO2.AreaIndex = 0
        Me.colDIO2.FieldName = "DIO"
        Me.colDIO2.Name = "colDIO2"
        Me.colDIO2.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colDIO2.Visible = False
        '
        'TPDodaci
        '
        Me.TPDodaci.Controls.Add(Me.btnBrisi3)
        Me.TPDodaci.Controls.Add(Me.btnUcitaj3)
        Me.TPDodaci.Controls.Add(Me.btnSnimi3)
        Me.TPDodaci.Controls.Add(Me.btnCSV3)
        Me.TPDodaci.Controls.Add(Me.LookUpDodaci)
        Me.TPDodaci.Controls.Add(Me.PivotDodaci)
        Me.TPDodaci.Name = "TPDodaci"
        Me.TPDodaci.Size = New System.Drawing.Size(871, 421)
        Me.TPDodaci.Text = "TPDodaci"
        '
        'btnBrisi3
        '
        Me.btnBrisi3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi3.Location = New System.Drawing.Point(738, 3)
        Me.btnBrisi3.Name = "btnBrisi3"
        Me.btnBrisi3.Size = New System.Drawing.Size(60, 28)
        Me.btnBrisi3.TabIndex = 49
        Me.btnBrisi3.Text = "briši"
        '
        'btnUcitaj3
        '
        Me.btnUcitaj3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj3.Location = New System.Drawing.Point(672, 3)
        Me.btnUcitaj3.Name = "btnUcitaj3"
        Me.btnUcitaj3.Size = New System.Drawing.Size(60, 28)
        Me.btnUcitaj3.TabIndex = 48
        Me.btnUcitaj3.Text = "učitaj"
        '
        'btnSnimi3
        '
        Me.btnSnimi3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi3.Location = New System.Drawing.Point(606, 3)
        Me.btnSnimi3.Name = "btnSnimi3"
        Me.btnSnimi3.Size = New System.Drawing.Size(60, 28)
        Me.btnSnimi3.TabIndex = 47
        Me.btnSnimi3.Text = "snimi"
        '
        'btnCSV3
        '
        Me.btnCSV3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV3.Location = New System.Drawing.Point(804, 3)
        Me.btnCSV3.Name = "btnCSV3"
        Me.btnCSV3.Size = New System.Drawing.Size(60, 28)
        Me.btnCSV3.TabIndex = 50
        Me.btnCSV3.Text = "CSV"
        '
        'LookUpDodaci
        '
        Me.LookUpDodaci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpDodaci.EnterMoveNextControl = True
        Me.LookUpDodaci.Location = New System.Drawing.Point(255, 7)
        Me.LookUpDodaci.Name = "LookUpDodaci"
        Me.LookUpDodaci.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpDodaci.Properties.Appearance.Options.UseFont = True
        Me.LookUpDodaci.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpDodaci.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpDodaci.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.LookUpDodaci.Properties.DropDownRows = 10
        Me.LookUpDodaci.Properties.ImmediatePopup = True
        Me.LookUpDodaci.Properties.NullText = ""
        Me.LookUpDodaci.Properties.ShowFooter = False
        Me.LookUpDodaci.Properties.ShowHeader = False
        Me.LookUpDodaci.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpDodaci.Size = New System.Drawing.Size(345, 20)
        Me.LookUpDodaci.TabIndex = 46
        '
        'PivotDodaci
        '
        Me.PivotDodaci.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotDodaci.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colDodatak3, Me.colZaposleni3, Me.colGodina3, Me.colMjesec3, Me.colIznos3, Me.colMI3, Me.colRACUN3, Me.colOBRJED3, Me.colODJEL3})
        Me.PivotDodaci.Location = New System.Drawing.Point(3, 37)
        Me.PivotDodaci.Name = "PivotDodaci"
        Me.PivotDodaci.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotDodaci.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotDodaci.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotDodaci.OptionsPrint.PageSettings.Landscape = True
        Me.PivotDodaci.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotDodaci.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotDodaci.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotDodaci.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotDodaci.Size = New System.Drawing.Size(862, 380)
        Me.PivotDodaci.TabIndex = 1
        '
        'colDodatak3
        '
        Me.colDodatak3.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colDodatak3.AreaIndex = 0
        Me.colDodatak3.FieldName = "DODATAK"
        Me.colDodatak3.Name = "colDodatak3"
        '
        'colZaposleni3
        '
        Me.colZaposleni3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colZaposleni3.AreaIndex = 0
        Me.colZaposleni3.FieldName = "ZAPOSLENI"
        Me.colZaposleni3.Name = "colZaposleni3"
        '
        'colGodina3
        '
        Me.colGodina3.FieldName = "GODINA"
        Me.colGodina3.Name = "colGodina3"
        Me.colGodina3.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colGodina3.Visible = False
        '
        'colMjesec3
        '
        Me.colMjesec3.FieldName = "MJESEC"
        Me.colMjesec3.Name = "colMjesec3"
        Me.colMjesec3.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMjesec3.Visible = False
        '
        'colIznos3
        '
        Me.colIznos3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colIznos3.AreaIndex = 0
        Me.colIznos3.CellFormat.FormatString = "n2"
        Me.colIznos3.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos3.FieldName = "IZNOS"
        Me.colIznos3.GrandTotalCellFormat.FormatString = "n2"
        Me.colIznos3.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos3.Name = "colIznos3"
        Me.colIznos3.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colIznos3.TotalCellFormat.FormatString = "n2"
        Me.colIznos3.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos3.TotalValueFormat.FormatString = "n2"
        Me.colIznos3.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos3.ValueFormat.FormatString = "n2"
        Me.colIznos3.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'colMI3
        '
        Me.colMI3.AreaIndex = 0
        Me.colMI3.FieldName = "MI"
        Me.colMI3.Name = "colMI3"
        Me.colMI3.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMI3.Visible = False
        '
        'colRACUN3
        '
        Me.colRACUN3.AreaIndex = 0
        Me.colRACUN3.FieldName = "RACUN"
        Me.colRACUN3.Name = "colRACUN3"
        Me.colRACUN3.Visible = False
        '
        'colOBRJED3
        '
        Me.colOBRJED3.AreaIndex = 0
        Me.colOBRJED3.FieldName = "OBRJED"
        Me.colOBRJED3.Name = "colOBRJED3"
        Me.colOBRJED3.Visible = False
        '
        'TPObustave
        '
        Me.TPObustave.Controls.Add(Me.btnBrisi4)
        Me.TPObustave.Controls.Add(Me.btnUcitaj4)
        Me.TPObustave.Controls.Add(Me.btnSnimi4)
        Me.TPObustave.Controls.Add(Me.btnCSV4)
        Me.TPObustave.Controls.Add(Me.LookUpObustave)
        Me.TPObustave.Controls.Add(Me.PivotObustave)
        Me.TPObustave.Name = "TPObustave"
        Me.TPObustave.Size = New System.Drawing.Size(871, 421)
        Me.TPObustave.Text = "TPObustave"
        '
        'btnBrisi4
        '
        Me.btnBrisi4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi4.Location = New System.Drawing.Point(738, 3)
        Me.btnBrisi4.Name = "btnBrisi4"
        Me.btnBrisi4.Size = New System.Drawing.Size(60, 28)
        Me.btnBrisi4.TabIndex = 49
        Me.btnBrisi4.Text = "briši"
        '
        'btnUcitaj4
        '
        Me.btnUcitaj4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUcitaj4.Location = New System.Drawing.Point(672, 3)
        Me.btnUcitaj4.Name = "btnUcitaj4"
        Me.btnUcitaj4.Size = New System.Drawing.Size(60, 28)
        Me.btnUcitaj4.TabIndex = 48
        Me.btnUcitaj4.Text = "učitaj"
        '
        'btnSnimi4
        '
        Me.btnSnimi4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi4.Location = New System.Drawing.Point(606, 3)
        Me.btnSnimi4.Name = "btnSnimi4"
        Me.btnSnimi4.Size = New System.Drawing.Size(60, 28)
        Me.btnSnimi4.TabIndex = 47
        Me.btnSnimi4.Text = "snimi"
        '
        'btnCSV4
        '
        Me.btnCSV4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCSV4.Location = New System.Drawing.Point(804, 3)
        Me.btnCSV4.Name = "btnCSV4"
        Me.btnCSV4.Size = New System.Drawing.Size(60, 28)
        Me.btnCSV4.TabIndex = 50
        Me.btnCSV4.Text = "CSV"
        '
        'LookUpObustave
        '
        Me.LookUpObustave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpObustave.EnterMoveNextControl = True
        Me.LookUpObustave.Location = New System.Drawing.Point(255, 7)
        Me.LookUpObustave.Name = "LookUpObustave"
        Me.LookUpObustave.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpObustave.Properties.Appearance.Options.UseFont = True
        Me.LookUpObustave.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpObustave.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpObustave.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.LookUpObustave.Properties.DropDownRows = 10
        Me.LookUpObustave.Properties.ImmediatePopup = True
        Me.LookUpObustave.Properties.NullText = ""
        Me.LookUpObustave.Properties.ShowFooter = False
        Me.LookUpObustave.Properties.ShowHeader = False
        Me.LookUpObustave.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpObustave.Size = New System.Drawing.Size(345, 20)
        Me.LookUpObustave.TabIndex = 46
        '
        'PivotObustave
        '
        Me.PivotObustave.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotObustave.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.colObustava4, Me.colZaposleni4, Me.colGodina4, Me.colMjesec4, Me.colIznos4})
        Me.PivotObustave.Location = New System.Drawing.Point(3, 37)
        Me.PivotObustave.Name = "PivotObustave"
        Me.PivotObustave.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotObustave.OptionsCustomization.CustomizationFormLayout = DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout.StackedSideBySide
        Me.PivotObustave.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotObustave.OptionsPrint.PageSettings.Landscape = True
        Me.PivotObustave.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotObustave.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotObustave.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotObustave.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotObustave.Size = New System.Drawing.Size(862, 380)
        Me.PivotObustave.TabIndex = 1
        '
        'colObustava4
        '
        Me.colObustava4.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colObustava4.AreaIndex = 0
        Me.colObustava4.FieldName = "OBUSTAVA"
        Me.colObustava4.Name = "colObustava4"
        '
        'colZaposleni4
        '
        Me.colZaposleni4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colZaposleni4.AreaIndex = 0
        Me.colZaposleni4.FieldName = "ZAPOSLENI"
        Me.colZaposleni4.Name = "colZaposleni4"
        '
        'colGodina4
        '
        Me.colGodina4.FieldName = "GODINA"
        Me.colGodina4.Name = "colGodina4"
        Me.colGodina4.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colGodina4.Visible = False
        '
        'colMjesec4
        '
        Me.colMjesec4.FieldName = "MJESEC"
        Me.colMjesec4.Name = "colMjesec4"
        Me.colMjesec4.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colMjesec4.Visible = False
        '
        'colIznos4
        '
        Me.colIznos4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colIznos4.AreaIndex = 0
        Me.colIznos4.CellFormat.FormatString = "n2"
        Me.colIznos4.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos4.FieldName = "IZNOS"
        Me.colIznos4.GrandTotalCellFormat.FormatString = "n2"
        Me.colIznos4.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos4.Name = "colIznos4"
        Me.colIznos4.OptionsFilter.PopupExcelFilterNumericValuesTabFilterType = DevExpress.XtraPivotGrid.ExcelFilterNumericValuesTabFilterType.range
        Me.colIznos4.TotalCellFormat.FormatString = "n2"
        Me.colIznos4.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos4.TotalValueFormat.FormatString = "n2"
        Me.colIznos4.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos4.ValueFormat.FormatString = "n2"
        Me.colIznos4.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotPrint
        '
        Me.PivotPrint.Links.AddRange(New Object() {Me.PrintableComponent1, Me.PrintableComponent2, Me.PrintableComponent3, Me.PrintableComponent4})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.PivotGrid
        Me.PrintableComponent1.Landscape = True
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PivotPrint
        '
        'PrintableComponent2
        '
        Me.PrintableComponent2.Component = Me.PivotOsnovice
        Me.PrintableComponent2.Landscape = True
        Me.PrintableComponent2.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponent2.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent2.PrintingSystemBase = Me.PivotPrint
        '
        'PrintableComponent3
        '
        Me.PrintableComponent3.Component = Me.PivotDodaci
        Me.PrintableComponent3.Landscape = True
        Me.PrintableComponent3.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponent3.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent3.PrintingSystemBase = Me.PivotPrint
        '
        'PrintableComponent4
        '
        Me.PrintableComponent4.Component = Me.PivotObustave
        Me.PrintableComponent4.Landscape = True
        Me.PrintableComponent4.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponent4.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent4.PrintingSystemBase = Me.PivotPrint
        '
        'colODJEL3
        '
        Me.colODJEL3.AreaIndex = 0
        Me.colODJEL3.FieldName = "ODJEL"
        Me.colODJEL3.Name = "colODJEL3"
        Me.colODJEL3.Visible = False
        '
        'PlateStatistikaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(897, 512)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnCustom)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PlateStatistikaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlateStatistikaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateStatistikaForm"
        CType(Me.PivotGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TPKadrovska.ResumeLayout(False)
        CType(Me.LookUpKadrovska.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPOsnovice.ResumeLayout(False)
        CType(Me.LookUpOsnovice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotOsnovice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDodaci.ResumeLayout(False)
        CType(Me.LookUpDodaci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotDodaci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPObustave.ResumeLayout(False)
        CType(Me.LookUpObustave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotObustave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
