Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlatnaListaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlatnaListaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlatnaListaRow
            Get
                Return CType(Me.Rows(index),PlatnaListaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPlatnaListaRow(ByVal row As PlatnaListaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPlatnaListaRow( _
                    ByVal PLS_ID As String,  _
                    ByVal GODINA As String,  _
                    ByVal MJESEC As String,  _
                    ByVal DIO As String,  _
                    ByVal IME As String,  _
                    ByVal JMBG As String,  _
                    ByVal RADNOMJESTO As String,  _
                    ByVal ADRESA As String,  _
                    ByVal OPCINA As String,  _
                    ByVal OBRJED As String,  _
                    ByVal KOEF As Decimal,  _
                    ByVal DODKOEF As Double,  _
                    ByVal MJESTOISPLATE As String,  _
                    ByVal BROJRACUNA As String,  _
                    ByVal TEKUCIRACUN As String,  _
                    ByVal MINULIGODINE As String,  _
                    ByVal BENEFICIRANI As String,  _
                    ByVal BENEFICIRANISIFRA As String,  _
                    ByVal BENEFICIRANIKOEF As Decimal,  _
                    ByVal PIOR As Decimal,  _
                    ByVal ZDRR As Decimal,  _
                    ByVal NEZR As Decimal,  _
                    ByVal DJER As Decimal,  _
                    ByVal DOPRINOSIR As Decimal,  _
                    ByVal BRUTO As Decimal,  _
                    ByVal LICNIKOEF As Decimal,  _
                    ByVal NETOSAPOREZOM As Decimal,  _
                    ByVal NETO As Decimal,  _
                    ByVal DODACI As Decimal,  _
                    ByVal OBUSTAVE As Decimal,  _
                    ByVal CASH As Decimal,  _
                    ByVal DODPIO As Decimal,  _
                    ByVal PERIOD As String,  _
                    ByVal BRUTOII As Decimal,  _
                    ByVal GRUPA As String,  _
                    ByVal LICNIODBITAKIZNOS As Decimal,  _
                    ByVal POREZ As Decimal,  _
                    ByVal DATUMISPLATE As Date,  _
                    ByVal NAPOMENA As String,  _
                    ByVal EMAIL As String,  _
                    ByVal F41_C As Decimal,  _
                    ByVal F41_O As Decimal,  _
                    ByVal F41_S As Decimal,  _
                    ByVal F41_I As Decimal,  _
                    ByVal F42_C As Decimal,  _
                    ByVal F42_O As Decimal,  _
                    ByVal F42_S As Decimal,  _
                    ByVal F42_I As Decimal,  _
                    ByVal F421_C As Decimal,  _
                    ByVal F421_O As Decimal,  _
                    ByVal F421_S As Decimal,  _
                    ByVal F421_I As Decimal,  _
                    ByVal F422_C As Decimal,  _
                    ByVal F422_O As Decimal,  _
                    ByVal F422_S As Decimal,  _
                    ByVal F422_I As Decimal,  _
                    ByVal F423_C As Decimal,  _
                    ByVal F423_O As Decimal,  _
                    ByVal F423_S As Decimal,  _
                    ByVal F423_I As Decimal,  _
                    ByVal F424_C As Decimal,  _
                    ByVal F424_O As Decimal,  _
                    ByVal F424_S As Decimal,  _
                    ByVal F424_I As Decimal,  _
                    ByVal F425_C As Decimal,  _
                    ByVal F425_O As Decimal,  _
                    ByVal F425_S As Decimal,  _
                    ByVal F425_I As Decimal,  _
                    ByVal F426_C As Decimal,  _
                    ByVal F426_O As Decimal,  _
                    ByVal F426_S As Decimal,  _
                    ByVal F426_I As Decimal,  _
                    ByVal F427_C As Decimal,  _
                    ByVal F427_O As Decimal,  _
                    ByVal F427_S As Decimal,  _
                    ByVal F427_I As Decimal,  _
                    ByVal F43_C As Decimal,  _
                    ByVal F43_O As Decimal,  _
                    ByVal F43_S As Decimal,  _
                    ByVal F43_I As Decimal,  _
                    ByVal F431_C As Decimal,  _
                    ByVal F431_O As Decimal,  _
                    ByVal F431_S As Decimal,  _
                    ByVal F431_I As Decimal,  _
                    ByVal F432_C As Decimal,  _
                    ByVal F432_O As Decimal,  _
                    ByVal F432_S As Decimal,  _
                    ByVal F432_I As Decimal,  _
                    ByVal F433_C As Decimal,  _
                    ByVal F433_O As Decimal,  _
                    ByVal F433_S As Decimal,  _
                    ByVal F433_I As Decimal,  _
                    ByVal F434_C As Decimal,  _
                    ByVal F434_O As Decimal,  _
                    ByVal F434_S As Decimal,  _
                    ByVal F434_I As Decimal,  _
                    ByVal F435_C As Decimal,  _
                    ByVal F435_O As Decimal,  _
                    ByVal F435_S As Decimal,  _
                    ByVal F435_I As Decimal,  _
                    ByVal F436_C As Decimal,  _
                    ByVal F436_O As Decimal,  _
                    ByVal F436_S As Decimal,  _
                    ByVal F436_I As Decimal,  _
                    ByVal F437_C As Decimal,  _
                    ByVal F437_O As Decimal,  _
                    ByVal F437_S As Decimal,  _
                    ByVal F437_I As Decimal,  _
                    ByVal F44_C As Decimal,  _
                    ByVal F44_O As Decimal,  _
                    ByVal F44_S As Decimal,  _
                    ByVal F44_I As Decimal,  _
                    ByVal F441_C As Decimal,  _
                    ByVal F441_O As Decimal,  _
                    ByVal F441_S As Decimal,  _
                    ByVal F441_I As Decimal,  _
                    ByVal F442_C As Decimal,  _
                    ByVal F442_O As Decimal,  _
                    ByVal F442_S As Decimal,  _
                    ByVal F442_I As Decimal,  _
                    ByVal F443_C As Decimal,  _
                    ByVal F443_O As Decimal,  _
                    ByVal F443_S As Decimal,  _
                    ByVal F443_I As Decimal,  _
                    ByVal F444_C As Decimal,  _
                    ByVal F444_O As Decimal,  _
                    ByVal F444_S As Decimal,  _
                    ByVal F444_I As Decimal,  _
                    ByVal F5_C As Decimal,  _
                    ByVal F5_I As Decimal,  _
                    ByVal F10_I As Decimal,  _
                    ByVal PLZ_OSNOV As Decimal,  _
                    ByVal LO_OSNOVNI As Decimal,  _
                    ByVal LO_PK As Decimal,  _
                    ByVal DOPRINOSIF As Decimal) As PlatnaListaRow
            Dim rowPlatnaListaRow As PlatnaListaRow = CType(Me.NewRow,PlatnaListaRow)
            Dim columnValuesArray() As Object = New Object() {PLS_ID, GODINA, MJESEC, DIO, IME, JMBG, RADNOMJESTO, ADRESA, OPCINA, OBRJED, KOEF, DODKOEF, MJESTOISPLATE, BROJRACUNA, TEKUCIRACUN, MINULIGODINE, BENEFICIRANI, BENEFICIRANISIFRA, BENEFICIRANIKOEF, PIOR, ZDRR, NEZR, DJER, DOPRINOSIR, BRUTO, LICNIKOEF, NETOSAPOREZOM, NETO, DODACI, OBUSTAVE, CASH, DODPIO, PERIOD, BRUTOII, GRUPA, LICNIODBITAKIZNOS, POREZ, DATUMISPLATE, NAPOMENA, EMAIL, F41_C, F41_O, F41_S, F41_I, F42_C, F42_O, F42_S, F42_I, F421_C, F421_O, F421_S, F421_I, F422_C, F422_O, F422_S, F422_I, F423_C, F423_O, F423_S, F423_I, F424_C, F424_O, F424_S, F424_I, F425_C, F425_O, F425_S, F425_I, F426_C, F426_O, F426_S, F426_I, F427_C, F427_O, F427_S, F427_I, F43_C, F43_O, F43_S, F43_I, F431_C, F431_O, F431_S, F431_I, F432_C, F432_O, F432_S, F432_I, F433_C, F433_O, F433_S, F433_I, F434_C, F434_O, F434_S, F434_I, F435_C, F435_O, F435_S, F435_I, F436_C, F436_O, F436_S, F436_I, F437_C, F437_O, F437_S, F437_I, F44_C, F44_O, F44_S, F44_I, F441_C, F441_O, F441_S, F441_I, F442_C, F442_O, F442_S, F442_I, F443_C, F443_O, F443_S, F443_I, F444_C, F444_O, F444_S, F444_I, F5_C, F5_I, F10_I, PLZ_OSNOV, LO_OSNOVNI, LO_PK, DOPRINOSIF}
            rowPlatnaListaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlatnaListaRow)
            Return rowPlatnaListaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlatnaListaDataTable = CType(MyBase.Clone,PlatnaListaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlatnaListaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPLS_ID = MyBase.Columns("PLS_ID")
            Me.columnGODINA = MyBase.Columns("GODINA")
            Me.columnMJESEC = MyBase.Columns("MJESEC")
            Me.columnDIO = MyBase.Columns("DIO")
            Me.columnIME = MyBase.Columns("IME")
            Me.columnJMBG = MyBase.Columns("JMBG")
            Me.columnRADNOMJESTO = MyBase.Columns("RADNOMJESTO")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnOPCINA = MyBase.Columns("OPCINA")
            Me.columnOBRJED = MyBase.Columns("OBRJED")
            Me.columnKOEF = MyBase.Columns("KOEF")
            Me.columnDODKOEF = MyBase.Columns("DODKOEF")
            Me.columnMJESTOISPLATE = MyBase.Columns("MJESTOISPLATE")
            Me.columnBROJRACUNA = MyBase.Columns("BROJRACUNA")
            Me.columnTEKUCIRACUN = MyBase.Columns("TEKUCIRACUN")
            Me.columnMINULIGODINE = MyBase.Columns("MINULIGODINE")
            Me.columnBENEFICIRANI = MyBase.Columns("BENEFICIRANI")
            Me.columnBENEFICIRANISIFRA = MyBase.Columns("BENEFICIRANISIFRA")
            Me.columnBENEFICIRANIKOEF = MyBase.Columns("BENEFICIRANIKOEF")
            Me.columnPIOR = MyBase.Columns("PIOR")
            Me.columnZDRR = MyBase.Columns("ZDRR")
            Me.columnNEZR = MyBase.Columns("NEZR")
            Me.columnDJER = MyBase.Columns("DJER")
            Me.columnDOPRINOSIR = MyBase.Columns("DOPRINOSIR")
            Me.columnBRUTO = MyBase.Columns("BRUTO")
            Me.columnLICNIKOEF = MyBase.Columns("LICNIKOEF")
            Me.columnNETOSAPOREZOM = MyBase.Columns("NETOSAPOREZOM")
            Me.columnNETO = MyBase.Columns("NETO")
            Me.columnDODACI = MyBase.Columns("DODACI")
            Me.columnOBUSTAVE = MyBase.Columns("OBUSTAVE")
            Me.columnCASH = MyBase.Columns("CASH")
            Me.columnDODPIO = MyBase.Columns("DODPIO")
            Me.columnPERIOD = MyBase.Columns("PERIOD")
            Me.columnBRUTOII = MyBase.Columns("BRUTOII")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
            Me.columnLICNIODBITAKIZNOS = MyBase.Columns("LICNIODBITAKIZNOS")
            Me.columnPOREZ = MyBase.Columns("POREZ")
            Me.columnDATUMISPLATE = MyBase.Columns("DATUMISPLATE")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnF41_C = MyBase.Columns("F41_C")
            Me.columnF41_O = MyBase.Columns("F41_O")
            Me.columnF41_S = MyBase.Columns("F41_S")
            Me.columnF41_I = MyBase.Columns("F41_I")
            Me.columnF42_C = MyBase.Columns("F42_C")
            Me.columnF42_O = MyBase.Columns("F42_O")
            Me.columnF42_S = MyBase.Columns("F42_S")
            Me.columnF42_I = MyBase.Columns("F42_I")
            Me.columnF421_C = MyBase.Columns("F421_C")
            Me.columnF421_O = MyBase.Columns("F421_O")
            Me.columnF421_S = MyBase.Columns("F421_S")
            Me.columnF421_I = MyBase.Columns("F421_I")
            Me.columnF422_C = MyBase.Columns("F422_C")
            Me.columnF422_O = MyBase.Columns("F422_O")
            Me.columnF422_S = MyBase.Columns("F422_S")
            Me.columnF422_I = MyBase.Columns("F422_I")
            Me.columnF423_C = MyBase.Columns("F423_C")
            Me.columnF423_O = MyBase.Columns("F423_O")
            Me.columnF423_S = MyBase.Columns("F423_S")
            Me.columnF423_I = MyBase.Columns("F423_I")
            Me.columnF424_C = MyBase.Columns("F424_C")
            Me.columnF424_O = MyBase.Columns("F424_O")
            Me.columnF424_S = MyBase.Columns("F424_S")
            Me.columnF424_I = MyBase.Columns("F424_I")
            Me.columnF425_C = MyBase.Columns("F425_C")
            Me.columnF425_O = MyBase.Columns("F425_O")
            Me.columnF425_S = MyBase.Columns("F425_S")
            Me.columnF425_I = MyBase.Columns("F425_I")
            Me.columnF426_C = MyBase.Columns("F426_C")
            Me.columnF426_O = MyBase.Columns("F426_O")
            Me.columnF426_S = MyBase.Columns("F426_S")
            Me.columnF426_I = MyBase.Columns("F426_I")
            Me.columnF427_C = MyBase.Columns("F427_C")
            Me.columnF427_O = MyBase.Columns("F427_O")
            Me.columnF427_S = MyBase.Columns("F427_S")
            Me.columnF427_I = MyBase.Columns("F427_I")
            Me.columnF43_C = MyBase.Columns("F43_C")
            Me.columnF43_O = MyBase.Columns("F43_O")
            Me.columnF43_S = MyBase.Columns("F43_S")
            Me.columnF43_I = MyBase.Columns("F43_I")
            Me.columnF431_C = MyBase.Columns("F431_C")
            Me.columnF431_O = MyBase.Columns("F431_O")
            Me.columnF431_S = MyBase.Columns("F431_S")
            Me.columnF431_I = MyBase.Columns("F431_I")
            Me.columnF432_C = MyBase.Columns("F432_C")
            Me.columnF432_O = MyBase.Columns("F432_O")
            Me.columnF432_S = MyBase.Columns("F432_S")
            Me.columnF432_I = MyBase.Columns("F432_I")
            Me.columnF433_C = MyBase.Columns("F433_C")
            Me.columnF433_O = MyBase.Columns("F433_O")
            Me.columnF433_S = MyBase.Columns("F433_S")
            Me.columnF433_I = MyBase.Columns("F433_I")
            Me.columnF434_C = MyBase.Columns("F434_C")
            Me.columnF434_O = MyBase.Columns("F434_O")
            Me.columnF434_S = MyBase.Columns("F434_S")
            Me.columnF434_I = MyBase.Columns("F434_I")
            Me.columnF435_C = MyBase.Columns("F435_C")
            Me.columnF435_O = MyBase.Columns("F435_O")
            Me.columnF435_S = MyBase.Columns("F435_S")
            Me.columnF435_I = MyBase.Columns("F435_I")
            Me.columnF436_C = MyBase.Columns("F436_C")
            Me.columnF436_O = MyBase.Columns("F436_O")
            Me.columnF436_S = MyBase.Columns("F436_S")
            Me.columnF436_I = MyBase.Columns("F436_I")
            Me.columnF437_C = MyBase.Columns("F437_C")
            Me.columnF437_O = MyBase.Columns("F437_O")
            Me.columnF437_S = MyBase.Columns("F437_S")
            Me.columnF437_I = MyBase.Columns("F437_I")
            Me.columnF44_C = MyBase.Columns("F44_C")
            Me.columnF44_O = MyBase.Columns("F44_O")
            Me.columnF44_S = MyBase.Columns("F44_S")
            Me.columnF44_I = MyBase.Columns("F44_I")
            Me.columnF441_C = MyBase.Columns("F441_C")
            Me.columnF441_O = MyBase.Columns("F441_O")
            Me.columnF441_S = MyBase.Columns("F441_S")
            Me.columnF441_I = MyBase.Columns("F441_I")
            Me.columnF442_C = MyBase.Columns("F442_C")
            Me.columnF442_O = MyBase.Columns("F442_O")
            Me.columnF442_S = MyBase.Columns("F442_S")
            Me.columnF442_I = MyBase.Columns("F442_I")
            Me.columnF443_C = MyBase.Columns("F443_C")
            Me.columnF443_O = MyBase.Columns("F443_O")
            Me.columnF443_S = MyBase.Columns("F443_S")
            Me.columnF443_I = MyBase.Columns("F443_I")
            Me.columnF444_C = MyBase.Columns("F444_C")
            Me.columnF444_O = MyBase.Columns("F444_O")
            Me.columnF444_S = MyBase.Columns("F444_S")
            Me.columnF444_I = MyBase.Columns("F444_I")
            Me.columnF5_C = MyBase.Columns("F5_C")
            Me.columnF5_I = MyBase.Columns("F5_I")
            Me.columnF10_I = MyBase.Columns("F10_I")
            Me.columnPLZ_OSNOV = MyBase.Columns("PLZ_OSNOV")
            Me.columnLO_OSNOVNI = MyBase.Columns("LO_OSNOVNI")
            Me.columnLO_PK = MyBase.Columns("LO_PK")
            Me.columnDOPRINOSIF = MyBase.Columns("DOPRINOSIF")
        End Sub
        
    End Class
    
End Class
