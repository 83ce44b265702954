Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaRow)
        
        Private columnFAZID As Global.System.Data.DataColumn
        
        Private columnDOK As Global.System.Data.DataColumn
        
        Private columnDATDOK As Global.System.Data.DataColumn
        
        Private columnPARTNER_SIFRA As Global.System.Data.DataColumn
        
        Private columnPARTNER_JMB As Global.System.Data.DataColumn
        
        Private columnPARTNER_NAZIV As Global.System.Data.DataColumn
        
        Private columnPARTNER_ULICA As Global.System.Data.DataColumn
        
        Private columnPARTNER_ZIP As Global.System.Data.DataColumn
        
        Private columnPARTNER_TEL As Global.System.Data.DataColumn
        
        Private columnPARTNER_FAX As Global.System.Data.DataColumn
        
        Private columnPARTNER_GRAD As Global.System.Data.DataColumn
        
        Private columnPARTNER_DRZAVA As Global.System.Data.DataColumn
        
        Private columnOBRJED_SIFRA As Global.System.Data.DataColumn
        
        Private columnNARUDZBA_BROJ As Global.System.Data.DataColumn
        
        Private columnNARUDZBA_DATUM As Global.System.Data.DataColumn
        
        Private columnDPO As Global.System.Data.DataColumn
        
        Private columnPRIMALAC_OPIS As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnKURS As Global.System.Data.DataColumn
        
        Private columnVALUTA As Global.System.Data.DataColumn
        
        Private columnOTPREMNICE As Global.System.Data.DataColumn
        
        Private columnDATUM_OTPREME As Global.System.Data.DataColumn
        
        Private columnFISKLANI_ISJECAK As Global.System.Data.DataColumn
        
        Private columnFASID As Global.System.Data.DataColumn
        
        Private columnARTIKAL_SIFRA As Global.System.Data.DataColumn
        
        Private columnARTIKAL_BARKOD As Global.System.Data.DataColumn
        
        Private columnARTIKAL_NAZIV As Global.System.Data.DataColumn
        
        Private columnARTIKAL_NAZIV2 As Global.System.Data.DataColumn
        
        Private columnARTIKAL_JM As Global.System.Data.DataColumn
        
        Private columnARTIKAL_KAT As Global.System.Data.DataColumn
        
        Private columnARTIKAL_GRUPA As Global.System.Data.DataColumn
        
        Private columnKOL As Global.System.Data.DataColumn
        
        Private columnNACIN_PRODAJE As Global.System.Data.DataColumn
        
        Private columnNC As Global.System.Data.DataColumn
        
        Private columnMARZA As Global.System.Data.DataColumn
        
        Private columnCIJENABEZ As Global.System.Data.DataColumn
        
        Private columnCIJENASA As Global.System.Data.DataColumn
        
        Private columnCIJENAPOPUSTBEZ As Global.System.Data.DataColumn
        
        Private columnCIJENAPOPUSTSA As Global.System.Data.DataColumn
        
        Private columnPOPUSTPOS As Global.System.Data.DataColumn
        
        Private columnPOPUST As Global.System.Data.DataColumn
        
        Private columnPOPUSTPOSRACUNICA As Global.System.Data.DataColumn
        
        Private columnPOPUSTOPIS As Global.System.Data.DataColumn
        
        Private columnTARIFA As Global.System.Data.DataColumn
        
        Private columnPOREZPOS As Global.System.Data.DataColumn
        
        Private columnPOREZ As Global.System.Data.DataColumn
        
        Private columnIZJAVA As Global.System.Data.DataColumn
        
        Private columnIZNOSBEZ As Global.System.Data.DataColumn
        
        Private columnIZNOSSA As Global.System.Data.DataColumn
        
        Private columnSERBR As Global.System.Data.DataColumn
        
        Private columnGARANCIJA As Global.System.Data.DataColumn
        
        Private columnROKISPORUKE As Global.System.Data.DataColumn
        
        Private columnROKTRAJANJA As Global.System.Data.DataColumn
        
        Private columnDODATNIOPIS As Global.System.Data.DataColumn
        
        Private columnPOREZ_PRECIZNI As Global.System.Data.DataColumn
        
        Private columnKONTO As Global.System.Data.DataColumn
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnPNB As Global.System.Data.DataColumn
        
        Private columnOSNOVICA As Global.System.Data.DataColumn
        
        Private columnPOPUST_IZNOS As Global.System.Data.DataColumn
        
        Private columnUPLATA As Global.System.Data.DataColumn
        
        Private columnKOMERCIJALIST_NAZIV As Global.System.Data.DataColumn
        
        Private columnZAPREMINA As Global.System.Data.DataColumn
        
        Private columnMASA As Global.System.Data.DataColumn
        
        Private columnTROSARINA As Global.System.Data.DataColumn
        
        Private columnPRELEVMAN As Global.System.Data.DataColumn
        
        Private columnMASABRUTO As Global.System.Data.DataColumn
        
        Private columnNACINPLACANJA As Global.System.Data.DataColumn
        
        Private columnMJESTOIZDAVANJA As Global.System.Data.DataColumn
        
        Private columnPAKOVANJE As Global.System.Data.DataColumn
        
        Private columnPARTNER_DRZAVAID As Global.System.Data.DataColumn
        
        Private columnLOKACIJA As Global.System.Data.DataColumn
        
        Private columnKO As Global.System.Data.DataColumn
        
        Private columnUSERID As Global.System.Data.DataColumn
        
        Private columnJUZER As Global.System.Data.DataColumn
        
        Private columnART_ZAMJENSKI As Global.System.Data.DataColumn
        
        Private columnISPORUKA As Global.System.Data.DataColumn
        
        Private columnTROSARINAIZNOS As Global.System.Data.DataColumn
        
        Private columnVOZAC As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_NACIN As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_BESPLATNA As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_STATUS As Global.System.Data.DataColumn
        
        Private columnPARTNER_KANTON As Global.System.Data.DataColumn
        
        Private columnOZNAKA As Global.System.Data.DataColumn
        
        Private columnUGOVOR As Global.System.Data.DataColumn
        
        Private columnUG_DATUMUGOVORA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PARTNER_DRZAVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_DRZAVAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LOKACIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOKACIJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JUZERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUZER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ART_ZAMJENSKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ZAMJENSKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISPORUKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISPORUKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TROSARINAIZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTROSARINAIZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VOZACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOZAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_ISPORUKA_NACINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_NACIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_ISPORUKA_BESPLATNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_BESPLATNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_ISPORUKA_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PARTNER_KANTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_KANTON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OZNAKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZNAKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UGOVORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGOVOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_DATUMUGOVORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_DATUMUGOVORA
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FakturaRow
            Get
                Return CType(Me.Rows(index),FakturaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FakturaRowChanging As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FakturaRowChanged As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FakturaRowDeleting As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FakturaRowDeleted As FakturaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFakturaRow(ByVal row As FakturaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFakturaRow( _
                    ByVal FAZID As Integer,  _
                    ByVal DOK As String,  _
                    ByVal DATDOK As Date,  _
                    ByVal PARTNER_SIFRA As String,  _
                    ByVal PARTNER_JMB As String,  _
                    ByVal PARTNER_NAZIV As String,  _
                    ByVal PARTNER_ULICA As String,  _
                    ByVal PARTNER_ZIP As String,  _
                    ByVal PARTNER_TEL As String,  _
                    ByVal PARTNER_FAX As String,  _
                    ByVal PARTNER_GRAD As String,  _
                    ByVal PARTNER_DRZAVA As String,  _
                    ByVal OBRJED_SIFRA As String,  _
                    ByVal NARUDZBA_BROJ As String,  _
                    ByVal NARUDZBA_DATUM As Date,  _
                    ByVal DPO As Date,  _
                    ByVal PRIMALAC_OPIS As String,  _
                    ByVal NAPOMENA As String,  _
                    ByVal KURS As Decimal,  _
                    ByVal VALUTA As String,  _
                    ByVal OTPREMNICE As String,  _
                    ByVal DATUM_OTPREME As Date,  _
                    ByVal FISKLANI_ISJECAK As String,  _
                    ByVal FASID As Integer,  _
                    ByVal ARTIKAL_SIFRA As String,  _
                    ByVal ARTIKAL_BARKOD As String,  _
                    ByVal ARTIKAL_NAZIV As String,  _
                    ByVal ARTIKAL_NAZIV2 As String,  _
                    ByVal ARTIKAL_JM As String,  _
                    ByVal ARTIKAL_KAT As String,  _
                    ByVal ARTIKAL_GRUPA As String,  _
                    ByVal KOL As Decimal,  _
                    ByVal NACIN_PRODAJE As String,  _
                    ByVal NC As Decimal,  _
                    ByVal MARZA As Decimal,  _
                    ByVal CIJENABEZ As Decimal,  _
                    ByVal CIJENASA As Decimal,  _
                    ByVal CIJENAPOPUSTBEZ As Decimal,  _
                    ByVal CIJENAPOPUSTSA As Decimal,  _
                    ByVal POPUSTPOS As Decimal,  _
                    ByVal POPUST As Decimal,  _
                    ByVal POPUSTPOSRACUNICA As String,  _
                    ByVal POPUSTOPIS As String,  _
                    ByVal TARIFA As String,  _
                    ByVal POREZPOS As Decimal,  _
                    ByVal POREZ As Decimal,  _
                    ByVal IZJAVA As String,  _
                    ByVal IZNOSBEZ As Decimal,  _
                    ByVal IZNOSSA As Decimal,  _
                    ByVal SERBR As String,  _
                    ByVal GARANCIJA As String,  _
                    ByVal ROKISPORUKE As String,  _
                    ByVal ROKTRAJANJA As Date,  _
                    ByVal DODATNIOPIS As String,  _
                    ByVal POREZ_PRECIZNI As Decimal,  _
                    ByVal KONTO As String,  _
                    ByVal RBR As Integer,  _
                    ByVal PNB As String,  _
                    ByVal OSNOVICA As Decimal,  _
                    ByVal POPUST_IZNOS As Decimal,  _
                    ByVal UPLATA As Decimal,  _
                    ByVal KOMERCIJALIST_NAZIV As String,  _
                    ByVal ZAPREMINA As Decimal,  _
                    ByVal MASA As Decimal,  _
                    ByVal TROSARINA As Decimal,  _
                    ByVal PRELEVMAN As Decimal,  _
                    ByVal MASABRUTO As Decimal,  _
                    ByVal NACINPLACANJA As String,  _
                    ByVal MJESTOIZDAVANJA As String,  _
                    ByVal PAKOVANJE As Decimal,  _
                    ByVal PARTNER_DRZAVAID As Integer,  _
                    ByVal LOKACIJA As String,  _
                    ByVal KO As String,  _
                    ByVal USERID As Global.System.Guid,  _
                    ByVal JUZER As String,  _
                    ByVal ART_ZAMJENSKI As String,  _
                    ByVal ISPORUKA As String,  _
                    ByVal TROSARINAIZNOS As Decimal,  _
                    ByVal VOZAC As String,  _
                    ByVal RMZ_ISPORUKA_NACIN As Short,  _
                    ByVal RMZ_ISPORUKA_BESPLATNA As Boolean,  _
                    ByVal RMZ_ISPORUKA_STATUS As Short,  _
                    ByVal PARTNER_KANTON As String,  _
                    ByVal OZNAKA As String,  _
                    ByVal UGOVOR As String,  _
                    ByVal UG_DATUMUGOVORA As Date) As FakturaRow
            Dim rowFakturaRow As FakturaRow = CType(Me.NewRow,FakturaRow)
            Dim columnValuesArray() As Object = New Object() {FAZID, DOK, DATDOK, PARTNER_SIFRA, PARTNER_JMB, PARTNER_NAZIV, PARTNER_ULICA, PARTNER_ZIP, PARTNER_TEL, PARTNER_FAX, PARTNER_GRAD, PARTNER_DRZAVA, OBRJED_SIFRA, NARUDZBA_BROJ, NARUDZBA_DATUM, DPO, PRIMALAC_OPIS, NAPOMENA, KURS, VALUTA, OTPREMNICE, DATUM_OTPREME, FISKLANI_ISJECAK, FASID, ARTIKAL_SIFRA, ARTIKAL_BARKOD, ARTIKAL_NAZIV, ARTIKAL_NAZIV2, ARTIKAL_JM, ARTIKAL_KAT, ARTIKAL_GRUPA, KOL, NACIN_PRODAJE, NC, MARZA, CIJENABEZ, CIJENASA, CIJENAPOPUSTBEZ, CIJENAPOPUSTSA, POPUSTPOS, POPUST, POPUSTPOSRACUNICA, POPUSTOPIS, TARIFA, POREZPOS, POREZ, IZJAVA, IZNOSBEZ, IZNOSSA, SERBR, GARANCIJA, ROKISPORUKE, ROKTRAJANJA, DODATNIOPIS, POREZ_PRECIZNI, KONTO, RBR, PNB, OSNOVICA, POPUST_IZNOS, UPLATA, KOMERCIJALIST_NAZIV, ZAPREMINA, MASA, TROSARINA, PRELEVMAN, MASABRUTO, NACINPLACANJA, MJESTOIZDAVANJA, PAKOVANJE, PARTNER_DRZAVAID, LOKACIJA, KO, USERID, JUZER, ART_ZAMJENSKI, ISPORUKA, TROSARINAIZNOS, VOZAC, RMZ_ISPORUKA_NACIN, RMZ_ISPORUKA_BESPLATNA, RMZ_ISPORUKA_STATUS, PARTNER_KANTON, OZNAKA, UGOVOR, UG_DATUMUGOVORA}
            rowFakturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFakturaRow)
            Return rowFakturaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FakturaDataTable = CType(MyBase.Clone,FakturaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FakturaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFAZID = MyBase.Columns("FAZID")
            Me.columnDOK = MyBase.Columns("DOK")
            Me.columnDATDOK = MyBase.Columns("DATDOK")
            Me.columnPARTNER_SIFRA = MyBase.Columns("PARTNER_SIFRA")
            Me.columnPARTNER_JMB = MyBase.Columns("PARTNER_JMB")
            Me.columnPARTNER_NAZIV = MyBase.Columns("PARTNER_NAZIV")
            Me.columnPARTNER_ULICA = MyBase.Columns("PARTNER_ULICA")
            Me.columnPARTNER_ZIP = MyBase.Columns("PARTNER_ZIP")
            Me.columnPARTNER_TEL = MyBase.Columns("PARTNER_TEL")
            Me.columnPARTNER_FAX = MyBase.Columns("PARTNER_FAX")
            Me.columnPARTNER_GRAD = MyBase.Columns("PARTNER_GRAD")
            Me.columnPARTNER_DRZAVA = MyBase.Columns("PARTNER_DRZAVA")
            Me.columnOBRJED_SIFRA = MyBase.Columns("OBRJED_SIFRA")
            Me.columnNARUDZBA_BROJ = MyBase.Columns("NARUDZBA_BROJ")
            Me.columnNARUDZBA_DATUM = MyBase.Columns("NARUDZBA_DATUM")
            Me.columnDPO = MyBase.Columns("DPO")
            Me.columnPRIMALAC_OPIS = MyBase.Columns("PRIMALAC_OPIS")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnKURS = MyBase.Columns("KURS")
            Me.columnVALUTA = MyBase.Columns("VALUTA")
            Me.columnOTPREMNICE = MyBase.Columns("OTPREMNICE")
            Me.columnDATUM_OTPREME = MyBase.Columns("DATUM_OTPREME")
            Me.columnFISKLANI_ISJECAK = MyBase.Columns("FISKLANI_ISJECAK")
            Me.columnFASID = MyBase.Columns("FASID")
            Me.columnARTIKAL_SIFRA = MyBase.Columns("ARTIKAL_SIFRA")
            Me.columnARTIKAL_BARKOD = MyBase.Columns("ARTIKAL_BARKOD")
            Me.columnARTIKAL_NAZIV = MyBase.Columns("ARTIKAL_NAZIV")
            Me.columnARTIKAL_NAZIV2 = MyBase.Columns("ARTIKAL_NAZIV2")
            Me.columnARTIKAL_JM = MyBase.Columns("ARTIKAL_JM")
            Me.columnARTIKAL_KAT = MyBase.Columns("ARTIKAL_KAT")
            Me.columnARTIKAL_GRUPA = MyBase.Columns("ARTIKAL_GRUPA")
            Me.columnKOL = MyBase.Columns("KOL")
            Me.columnNACIN_PRODAJE = MyBase.Columns("NACIN_PRODAJE")
            Me.columnNC = MyBase.Columns("NC")
            Me.columnMARZA = MyBase.Columns("MARZA")
            Me.columnCIJENABEZ = MyBase.Columns("CIJENABEZ")
            Me.columnCIJENASA = MyBase.Columns("CIJENASA")
            Me.columnCIJENAPOPUSTBEZ = MyBase.Columns("CIJENAPOPUSTBEZ")
            Me.columnCIJENAPOPUSTSA = MyBase.Columns("CIJENAPOPUSTSA")
            Me.columnPOPUSTPOS = MyBase.Columns("POPUSTPOS")
            Me.columnPOPUST = MyBase.Columns("POPUST")
            Me.columnPOPUSTPOSRACUNICA = MyBase.Columns("POPUSTPOSRACUNICA")
            Me.columnPOPUSTOPIS = MyBase.Columns("POPUSTOPIS")
            Me.columnTARIFA = MyBase.Columns("TARIFA")
            Me.columnPOREZPOS = MyBase.Columns("POREZPOS")
            Me.columnPOREZ = MyBase.Columns("POREZ")
            Me.columnIZJAVA = MyBase.Columns("IZJAVA")
            Me.columnIZNOSBEZ = MyBase.Columns("IZNOSBEZ")
            Me.columnIZNOSSA = MyBase.Columns("IZNOSSA")
            Me.columnSERBR = MyBase.Columns("SERBR")
            Me.columnGARANCIJA = MyBase.Columns("GARANCIJA")
            Me.columnROKISPORUKE = MyBase.Columns("ROKISPORUKE")
            Me.columnROKTRAJANJA = MyBase.Columns("ROKTRAJANJA")
            Me.columnDODATNIOPIS = MyBase.Columns("DODATNIOPIS")
            Me.columnPOREZ_PRECIZNI = MyBase.Columns("POREZ_PRECIZNI")
            Me.columnKONTO = MyBase.Columns("KONTO")
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnPNB = MyBase.Columns("PNB")
            Me.columnOSNOVICA = MyBase.Columns("OSNOVICA")
            Me.columnPOPUST_IZNOS = MyBase.Columns("POPUST_IZNOS")
            Me.columnUPLATA = MyBase.Columns("UPLATA")
            Me.columnKOMERCIJALIST_NAZIV = MyBase.Columns("KOMERCIJALIST_NAZIV")
            Me.columnZAPREMINA = MyBase.Columns("ZAPREMINA")
            Me.columnMASA = MyBase.Columns("MASA")
            Me.columnTROSARINA = MyBase.Columns("TROSARINA")
            Me.columnPRELEVMAN = MyBase.Columns("PRELEVMAN")
            Me.columnMASABRUTO = MyBase.Columns("MASABRUTO")
            Me.columnNACINPLACANJA = MyBase.Columns("NACINPLACANJA")
            Me.columnMJESTOIZDAVANJA = MyBase.Columns("MJESTOIZDAVANJA")
            Me.columnPAKOVANJE = MyBase.Columns("PAKOVANJE")
            Me.columnPARTNER_DRZAVAID = MyBase.Columns("PARTNER_DRZAVAID")
            Me.columnLOKACIJA = MyBase.Columns("LOKACIJA")
            Me.columnKO = MyBase.Columns("KO")
            Me.columnUSERID = MyBase.Columns("USERID")
            Me.columnJUZER = MyBase.Columns("JUZER")
            Me.columnART_ZAMJENSKI = MyBase.Columns("ART_ZAMJENSKI")
            Me.columnISPORUKA = MyBase.Columns("ISPORUKA")
            Me.columnTROSARINAIZNOS = MyBase.Columns("TROSARINAIZNOS")
            Me.columnVOZAC = MyBase.Columns("VOZAC")
            Me.columnRMZ_ISPORUKA_NACIN = MyBase.Columns("RMZ_ISPORUKA_NACIN")
            Me.columnRMZ_ISPORUKA_BESPLATNA = MyBase.Columns("RMZ_ISPORUKA_BESPLATNA")
            Me.columnRMZ_ISPORUKA_STATUS = MyBase.Columns("RMZ_ISPORUKA_STATUS")
            Me.columnPARTNER_KANTON = MyBase.Columns("PARTNER_KANTON")
            Me.columnOZNAKA = MyBase.Columns("OZNAKA")
            Me.columnUGOVOR = MyBase.Columns("UGOVOR")
            Me.columnUG_DATUMUGOVORA = MyBase.Columns("UG_DATUMUGOVORA")
        End Sub
        
    End Class
    
End Class
