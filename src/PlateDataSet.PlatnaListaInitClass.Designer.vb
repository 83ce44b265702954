Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlatnaListaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlatnaListaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPLS_ID = New Global.System.Data.DataColumn("PLS_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLS_ID)
            Me.columnGODINA = New Global.System.Data.DataColumn("GODINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA)
            Me.columnMJESEC = New Global.System.Data.DataColumn("MJESEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESEC)
            Me.columnDIO = New Global.System.Data.DataColumn("DIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIO)
            Me.columnIME = New Global.System.Data.DataColumn("IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME)
            Me.columnJMBG = New Global.System.Data.DataColumn("JMBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJMBG)
            Me.columnRADNOMJESTO = New Global.System.Data.DataColumn("RADNOMJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNOMJESTO)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnOPCINA = New Global.System.Data.DataColumn("OPCINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA)
            Me.columnOBRJED = New Global.System.Data.DataColumn("OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED)
            Me.columnKOEF = New Global.System.Data.DataColumn("KOEF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOEF)
            Me.columnDODKOEF = New Global.System.Data.DataColumn("DODKOEF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDODKOEF)
            Me.columnMJESTOISPLATE = New Global.System.Data.DataColumn("MJESTOISPLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTOISPLATE)
            Me.columnBROJRACUNA = New Global.System.Data.DataColumn("BROJRACUNA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJRACUNA)
            Me.columnTEKUCIRACUN = New Global.System.Data.DataColumn("TEKUCIRACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKUCIRACUN)
            Me.columnMINULIGODINE = New Global.System.Data.DataColumn("MINULIGODINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMINULIGODINE)
            Me.columnBENEFICIRANI = New Global.System.Data.DataColumn("BENEFICIRANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBENEFICIRANI)
            Me.columnBENEFICIRANISIFRA = New Global.System.Data.DataColumn("BENEFICIRANISIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBENEFICIRANISIFRA)
            Me.columnBENEFICIRANIKOEF = New Global.System.Data.DataColumn("BENEFICIRANIKOEF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBENEFICIRANIKOEF)
            Me.columnPIOR = New Global.System.Data.DataColumn("PIOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIOR)
            Me.columnZDRR = New Global.System.Data.DataColumn("ZDRR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRR)
            Me.columnNEZR = New Global.System.Data.DataColumn("NEZR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEZR)
            Me.columnDJER = New Global.System.Data.DataColumn("DJER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDJER)
            Me.columnDOPRINOSIR = New Global.System.Data.DataColumn("DOPRINOSIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOPRINOSIR)
            Me.columnBRUTO = New Global.System.Data.DataColumn("BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTO)
            Me.columnLICNIKOEF = New Global.System.Data.DataColumn("LICNIKOEF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICNIKOEF)
            Me.columnNETOSAPOREZOM = New Global.System.Data.DataColumn("NETOSAPOREZOM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETOSAPOREZOM)
            Me.columnNETO = New Global.System.Data.DataColumn("NETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETO)
            Me.columnDODACI = New Global.System.Data.DataColumn("DODACI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDODACI)
            Me.columnOBUSTAVE = New Global.System.Data.DataColumn("OBUSTAVE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBUSTAVE)
            Me.columnCASH = New Global.System.Data.DataColumn("CASH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASH)
            Me.columnDODPIO = New Global.System.Data.DataColumn("DODPIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDODPIO)
            Me.columnPERIOD = New Global.System.Data.DataColumn("PERIOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIOD)
            Me.columnBRUTOII = New Global.System.Data.DataColumn("BRUTOII", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTOII)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
            Me.columnLICNIODBITAKIZNOS = New Global.System.Data.DataColumn("LICNIODBITAKIZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICNIODBITAKIZNOS)
            Me.columnPOREZ = New Global.System.Data.DataColumn("POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ)
            Me.columnDATUMISPLATE = New Global.System.Data.DataColumn("DATUMISPLATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMISPLATE)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnF41_C = New Global.System.Data.DataColumn("F41_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41_C)
            Me.columnF41_O = New Global.System.Data.DataColumn("F41_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41_O)
            Me.columnF41_S = New Global.System.Data.DataColumn("F41_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41_S)
            Me.columnF41_I = New Global.System.Data.DataColumn("F41_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41_I)
            Me.columnF42_C = New Global.System.Data.DataColumn("F42_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42_C)
            Me.columnF42_O = New Global.System.Data.DataColumn("F42_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42_O)
            Me.columnF42_S = New Global.System.Data.DataColumn("F42_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42_S)
            Me.columnF42_I = New Global.System.Data.DataColumn("F42_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42_I)
            Me.columnF421_C = New Global.System.Data.DataColumn("F421_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF421_C)
            Me.columnF421_O = New Global.System.Data.DataColumn("F421_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF421_O)
            Me.columnF421_S = New Global.System.Data.DataColumn("F421_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF421_S)
            Me.columnF421_I = New Global.System.Data.DataColumn("F421_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF421_I)
            Me.columnF422_C = New Global.System.Data.DataColumn("F422_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF422_C)
            Me.columnF422_O = New Global.System.Data.DataColumn("F422_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF422_O)
            Me.columnF422_S = New Global.System.Data.DataColumn("F422_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF422_S)
            Me.columnF422_I = New Global.System.Data.DataColumn("F422_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF422_I)
            Me.columnF423_C = New Global.System.Data.DataColumn("F423_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF423_C)
            Me.columnF423_O = New Global.System.Data.DataColumn("F423_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF423_O)
            Me.columnF423_S = New Global.System.Data.DataColumn("F423_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF423_S)
            Me.columnF423_I = New Global.System.Data.DataColumn("F423_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF423_I)
            Me.columnF424_C = New Global.System.Data.DataColumn("F424_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF424_C)
            Me.columnF424_O = New Global.System.Data.DataColumn("F424_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF424_O)
            Me.columnF424_S = New Global.System.Data.DataColumn("F424_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF424_S)
            Me.columnF424_I = New Global.System.Data.DataColumn("F424_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF424_I)
            Me.columnF425_C = New Global.System.Data.DataColumn("F425_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF425_C)
            Me.columnF425_O = New Global.System.Data.DataColumn("F425_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF425_O)
            Me.columnF425_S = New Global.System.Data.DataColumn("F425_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF425_S)
            Me.columnF425_I = New Global.System.Data.DataColumn("F425_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF425_I)
            Me.columnF426_C = New Global.System.Data.DataColumn("F426_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF426_C)
            Me.columnF426_O = New Global.System.Data.DataColumn("F426_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF426_O)
            Me.columnF426_S = New Global.System.Data.DataColumn("F426_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF426_S)
            Me.columnF426_I = New Global.System.Data.DataColumn("F426_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF426_I)
            Me.columnF427_C = New Global.System.Data.DataColumn("F427_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF427_C)
            Me.columnF427_O = New Global.System.Data.DataColumn("F427_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF427_O)
            Me.columnF427_S = New Global.System.Data.DataColumn("F427_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF427_S)
            Me.columnF427_I = New Global.System.Data.DataColumn("F427_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF427_I)
            Me.columnF43_C = New Global.System.Data.DataColumn("F43_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43_C)
            Me.columnF43_O = New Global.System.Data.DataColumn("F43_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43_O)
            Me.columnF43_S = New Global.System.Data.DataColumn("F43_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43_S)
            Me.columnF43_I = New Global.System.Data.DataColumn("F43_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43_I)
            Me.columnF431_C = New Global.System.Data.DataColumn("F431_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF431_C)
            Me.columnF431_O = New Global.System.Data.DataColumn("F431_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF431_O)
            Me.columnF431_S = New Global.System.Data.DataColumn("F431_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF431_S)
            Me.columnF431_I = New Global.System.Data.DataColumn("F431_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF431_I)
            Me.columnF432_C = New Global.System.Data.DataColumn("F432_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF432_C)
            Me.columnF432_O = New Global.System.Data.DataColumn("F432_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF432_O)
            Me.columnF432_S = New Global.System.Data.DataColumn("F432_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF432_S)
            Me.columnF432_I = New Global.System.Data.DataColumn("F432_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF432_I)
            Me.columnF433_C = New Global.System.Data.DataColumn("F433_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF433_C)
            Me.columnF433_O = New Global.System.Data.DataColumn("F433_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF433_O)
            Me.columnF433_S = New Global.System.Data.DataColumn("F433_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF433_S)
            Me.columnF433_I = New Global.System.Data.DataColumn("F433_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF433_I)
            Me.columnF434_C = New Global.System.Data.DataColumn("F434_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF434_C)
            Me.columnF434_O = New Global.System.Data.DataColumn("F434_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF434_O)
            Me.columnF434_S = New Global.System.Data.DataColumn("F434_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF434_S)
            Me.columnF434_I = New Global.System.Data.DataColumn("F434_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF434_I)
            Me.columnF435_C = New Global.System.Data.DataColumn("F435_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF435_C)
            Me.columnF435_O = New Global.System.Data.DataColumn("F435_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF435_O)
            Me.columnF435_S = New Global.System.Data.DataColumn("F435_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF435_S)
            Me.columnF435_I = New Global.System.Data.DataColumn("F435_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF435_I)
            Me.columnF436_C = New Global.System.Data.DataColumn("F436_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF436_C)
            Me.columnF436_O = New Global.System.Data.DataColumn("F436_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF436_O)
            Me.columnF436_S = New Global.System.Data.DataColumn("F436_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF436_S)
            Me.columnF436_I = New Global.System.Data.DataColumn("F436_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF436_I)
            Me.columnF437_C = New Global.System.Data.DataColumn("F437_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF437_C)
            Me.columnF437_O = New Global.System.Data.DataColumn("F437_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF437_O)
            Me.columnF437_S = New Global.System.Data.DataColumn("F437_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF437_S)
            Me.columnF437_I = New Global.System.Data.DataColumn("F437_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF437_I)
            Me.columnF44_C = New Global.System.Data.DataColumn("F44_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44_C)
            Me.columnF44_O = New Global.System.Data.DataColumn("F44_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44_O)
            Me.columnF44_S = New Global.System.Data.DataColumn("F44_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44_S)
            Me.columnF44_I = New Global.System.Data.DataColumn("F44_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44_I)
            Me.columnF441_C = New Global.System.Data.DataColumn("F441_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF441_C)
            Me.columnF441_O = New Global.System.Data.DataColumn("F441_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF441_O)
            Me.columnF441_S = New Global.System.Data.DataColumn("F441_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF441_S)
            Me.columnF441_I = New Global.System.Data.DataColumn("F441_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF441_I)
            Me.columnF442_C = New Global.System.Data.DataColumn("F442_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF442_C)
            Me.columnF442_O = New Global.System.Data.DataColumn("F442_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF442_O)
            Me.columnF442_S = New Global.System.Data.DataColumn("F442_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF442_S)
            Me.columnF442_I = New Global.System.Data.DataColumn("F442_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF442_I)
            Me.columnF443_C = New Global.System.Data.DataColumn("F443_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF443_C)
            Me.columnF443_O = New Global.System.Data.DataColumn("F443_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF443_O)
            Me.columnF443_S = New Global.System.Data.DataColumn("F443_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF443_S)
            Me.columnF443_I = New Global.System.Data.DataColumn("F443_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF443_I)
            Me.columnF444_C = New Global.System.Data.DataColumn("F444_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF444_C)
            Me.columnF444_O = New Global.System.Data.DataColumn("F444_O", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF444_O)
            Me.columnF444_S = New Global.System.Data.DataColumn("F444_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF444_S)
            Me.columnF444_I = New Global.System.Data.DataColumn("F444_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF444_I)
            Me.columnF5_C = New Global.System.Data.DataColumn("F5_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF5_C)
            Me.columnF5_I = New Global.System.Data.DataColumn("F5_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF5_I)
            Me.columnF10_I = New Global.System.Data.DataColumn("F10_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF10_I)
            Me.columnPLZ_OSNOV = New Global.System.Data.DataColumn("PLZ_OSNOV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ_OSNOV)
            Me.columnLO_OSNOVNI = New Global.System.Data.DataColumn("LO_OSNOVNI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLO_OSNOVNI)
            Me.columnLO_PK = New Global.System.Data.DataColumn("LO_PK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLO_PK)
            Me.columnDOPRINOSIF = New Global.System.Data.DataColumn("DOPRINOSIF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOPRINOSIF)
            Me.columnF424_C.ReadOnly = true
            Me.columnF424_O.ReadOnly = true
            Me.columnF424_S.ReadOnly = true
            Me.columnF424_I.ReadOnly = true
            Me.columnF425_C.ReadOnly = true
            Me.columnF425_O.ReadOnly = true
            Me.columnF425_S.ReadOnly = true
            Me.columnF425_I.ReadOnly = true
            Me.columnF426_C.ReadOnly = true
            Me.columnF426_O.ReadOnly = true
            Me.columnF426_S.ReadOnly = true
            Me.columnF426_I.ReadOnly = true
            Me.columnF427_C.ReadOnly = true
            Me.columnF427_O.ReadOnly = true
            Me.columnF427_S.ReadOnly = true
            Me.columnF427_I.ReadOnly = true
            Me.columnF43_C.ReadOnly = true
            Me.columnF43_O.ReadOnly = true
            Me.columnF43_S.ReadOnly = true
            Me.columnF43_I.ReadOnly = true
            Me.columnF431_C.ReadOnly = true
            Me.columnF431_O.ReadOnly = true
            Me.columnF431_S.ReadOnly = true
            Me.columnF431_I.ReadOnly = true
            Me.columnF432_C.ReadOnly = true
            Me.columnF432_O.ReadOnly = true
            Me.columnF432_S.ReadOnly = true
            Me.columnF432_I.ReadOnly = true
            Me.columnF433_C.ReadOnly = true
            Me.columnF433_O.ReadOnly = true
            Me.columnF433_S.ReadOnly = true
            Me.columnF433_I.ReadOnly = true
            Me.columnF434_C.ReadOnly = true
            Me.columnF434_O.ReadOnly = true
            Me.columnF434_S.ReadOnly = true
            Me.columnF434_I.ReadOnly = true
            Me.columnF435_C.ReadOnly = true
            Me.columnF435_O.ReadOnly = true
            Me.columnF435_S.ReadOnly = true
            Me.columnF435_I.ReadOnly = true
            Me.columnF436_C.ReadOnly = true
            Me.columnF436_O.ReadOnly = true
            Me.columnF436_S.ReadOnly = true
            Me.columnF436_I.ReadOnly = true
            Me.columnF437_C.ReadOnly = true
            Me.columnF437_O.ReadOnly = true
            Me.columnF437_S.ReadOnly = true
            Me.columnF437_I.ReadOnly = true
            Me.columnF44_C.ReadOnly = true
            Me.columnF44_O.ReadOnly = true
            Me.columnF44_S.ReadOnly = true
            Me.columnF44_I.ReadOnly = true
            Me.columnF441_C.ReadOnly = true
            Me.columnF441_O.ReadOnly = true
            Me.columnF441_S.ReadOnly = true
            Me.columnF441_I.ReadOnly = true
            Me.columnF442_C.ReadOnly = true
            Me.columnF442_O.ReadOnly = true
            Me.columnF442_S.ReadOnly = true
            Me.columnF442_I.ReadOnly = true
            Me.columnF443_C.ReadOnly = true
            Me.columnF443_O.ReadOnly = true
            Me.columnF443_S.ReadOnly = true
            Me.columnF443_I.ReadOnly = true
            Me.columnF444_C.ReadOnly = true
            Me.columnF444_O.ReadOnly = true
            Me.columnF444_S.ReadOnly = true
            Me.columnF444_I.ReadOnly = true
            Me.columnF5_C.ReadOnly = true
            Me.columnF5_I.ReadOnly = true
            Me.columnF10_I.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPlatnaListaRow() As PlatnaListaRow
            Return CType(Me.NewRow,PlatnaListaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlatnaListaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlatnaListaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PlatnaListaRowChangedEvent) Is Nothing) Then
                RaiseEvent PlatnaListaRowChanged(Me, New PlatnaListaRowChangeEvent(CType(e.Row,PlatnaListaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PlatnaListaRowChangingEvent) Is Nothing) Then
                RaiseEvent PlatnaListaRowChanging(Me, New PlatnaListaRowChangeEvent(CType(e.Row,PlatnaListaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PlatnaListaRowDeletedEvent) Is Nothing) Then
                RaiseEvent PlatnaListaRowDeleted(Me, New PlatnaListaRowChangeEvent(CType(e.Row,PlatnaListaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PlatnaListaRowDeletingEvent) Is Nothing) Then
                RaiseEvent PlatnaListaRowDeleting(Me, New PlatnaListaRowChangeEvent(CType(e.Row,PlatnaListaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePlatnaListaRow(ByVal row As PlatnaListaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
