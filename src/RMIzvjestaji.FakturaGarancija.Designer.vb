Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFAZID = New Global.System.Data.DataColumn("FAZID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAZID)
            Me.columnDOK = New Global.System.Data.DataColumn("DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOK)
            Me.columnDATDOK = New Global.System.Data.DataColumn("DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATDOK)
            Me.columnPARTNER_SIFRA = New Global.System.Data.DataColumn("PARTNER_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_SIFRA)
            Me.columnPARTNER_JMB = New Global.System.Data.DataColumn("PARTNER_JMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_JMB)
            Me.columnPARTNER_NAZIV = New Global.System.Data.DataColumn("PARTNER_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_NAZIV)
            Me.columnPARTNER_ULICA = New Global.System.Data.DataColumn("PARTNER_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_ULICA)
            Me.columnPARTNER_ZIP = New Global.System.Data.DataColumn("PARTNER_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_ZIP)
            Me.columnPARTNER_TEL = New Global.System.Data.DataColumn("PARTNER_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_TEL)
            Me.columnPARTNER_FAX = New Global.System.Data.DataColumn("PARTNER_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_FAX)
            Me.columnPARTNER_GRAD = New Global.System.Data.DataColumn("PARTNER_GRAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_GRAD)
            Me.columnPARTNER_DRZAVA = New Global.System.Data.DataColumn("PARTNER_DRZAVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_DRZAVA)
            Me.columnOBRJED_SIFRA = New Global.System.Data.DataColumn("OBRJED_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED_SIFRA)
            Me.columnNARUDZBA_BROJ = New Global.System.Data.DataColumn("NARUDZBA_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA_BROJ)
            Me.columnNARUDZBA_DATUM = New Global.System.Data.DataColumn("NARUDZBA_DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA_DATUM)
            Me.columnDPO = New Global.System.Data.DataColumn("DPO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPO)
            Me.columnPRIMALAC_OPIS = New Global.System.Data.DataColumn("PRIMALAC_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMALAC_OPIS)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnKURS = New Global.System.Data.DataColumn("KURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKURS)
            Me.columnVALUTA = New Global.System.Data.DataColumn("VALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALUTA)
            Me.columnOTPREMNICE = New Global.System.Data.DataColumn("OTPREMNICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTPREMNICE)
            Me.columnDATUM_OTPREME = New Global.System.Data.DataColumn("DATUM_OTPREME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_OTPREME)
            Me.columnFISKLANI_ISJECAK = New Global.System.Data.DataColumn("FISKLANI_ISJECAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISKLANI_ISJECAK)
            Me.columnFASID = New Global.System.Data.DataColumn("FASID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASID)
            Me.columnARTIKAL_SIFRA = New Global.System.Data.DataColumn("ARTIKAL_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_SIFRA)
            Me.columnARTIKAL_BARKOD = New Global.System.Data.DataColumn("ARTIKAL_BARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_BARKOD)
            Me.columnARTIKAL_NAZIV = New Global.System.Data.DataColumn("ARTIKAL_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_NAZIV)
            Me.columnARTIKAL_NAZIV2 = New Global.System.Data.DataColumn("ARTIKAL_NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_NAZIV2)
            Me.columnARTIKAL_JM = New Global.System.Data.DataColumn("ARTIKAL_JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_JM)
            Me.columnARTIKAL_KAT = New Global.System.Data.DataColumn("ARTIKAL_KAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_KAT)
            Me.columnARTIKAL_GRUPA = New Global.System.Data.DataColumn("ARTIKAL_GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKAL_GRUPA)
            Me.columnKOL = New Global.System.Data.DataColumn("KOL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOL)
            Me.columnNACIN_PRODAJE = New Global.System.Data.DataColumn("NACIN_PRODAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNACIN_PRODAJE)
            Me.columnNC = New Global.System.Data.DataColumn("NC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNC)
            Me.columnMARZA = New Global.System.Data.DataColumn("MARZA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARZA)
            Me.columnCIJENABEZ = New Global.System.Data.DataColumn("CIJENABEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENABEZ)
            Me.columnCIJENASA = New Global.System.Data.DataColumn("CIJENASA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENASA)
            Me.columnCIJENAPOPUSTBEZ = New Global.System.Data.DataColumn("CIJENAPOPUSTBEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENAPOPUSTBEZ)
            Me.columnCIJENAPOPUSTSA = New Global.System.Data.DataColumn("CIJENAPOPUSTSA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENAPOPUSTSA)
            Me.columnPOPUSTPOS = New Global.System.Data.DataColumn("POPUSTPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTPOS)
            Me.columnPOPUST = New Global.System.Data.DataColumn("POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUST)
            Me.columnPOPUSTPOSRACUNICA = New Global.System.Data.DataColumn("POPUSTPOSRACUNICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTPOSRACUNICA)
            Me.columnPOPUSTOPIS = New Global.System.Data.DataColumn("POPUSTOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTOPIS)
            Me.columnTARIFA = New Global.System.Data.DataColumn("TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA)
            Me.columnPOREZPOS = New Global.System.Data.DataColumn("POREZPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZPOS)
            Me.columnPOREZ = New Global.System.Data.DataColumn("POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ)
            Me.columnIZJAVA = New Global.System.Data.DataColumn("IZJAVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZJAVA)
            Me.columnIZNOSBEZ = New Global.System.Data.DataColumn("IZNOSBEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZNOSBEZ)
            Me.columnIZNOSSA = New Global.System.Data.DataColumn("IZNOSSA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZNOSSA)
            Me.columnSERBR = New Global.System.Data.DataColumn("SERBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERBR)
            Me.columnGARANCIJA = New Global.System.Data.DataColumn("GARANCIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGARANCIJA)
            Me.columnROKISPORUKE = New Global.System.Data.DataColumn("ROKISPORUKE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROKISPORUKE)
            Me.columnROKTRAJANJA = New Global.System.Data.DataColumn("ROKTRAJANJA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROKTRAJANJA)
            Me.columnDODATNIOPIS = New Global.System.Data.DataColumn("DODATNIOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDODATNIOPIS)
            Me.columnPOREZ_PRECIZNI = New Global.System.Data.DataColumn("POREZ_PRECIZNI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ_PRECIZNI)
            Me.columnKONTO = New Global.System.Data.DataColumn("KONTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO)
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnPNB = New Global.System.Data.DataColumn("PNB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNB)
            Me.columnOSNOVICA = New Global.System.Data.DataColumn("OSNOVICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICA)
            Me.columnPOPUST_IZNOS = New Global.System.Data.DataColumn("POPUST_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUST_IZNOS)
            Me.columnUPLATA = New Global.System.Data.DataColumn("UPLATA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPLATA)
            Me.columnKOMERCIJALIST_NAZIV = New Global.System.Data.DataColumn("KOMERCIJALIST_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_NAZIV)
            Me.columnZAPREMINA = New Global.System.Data.DataColumn("ZAPREMINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAPREMINA)
            Me.columnMASA = New Global.System.Data.DataColumn("MASA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASA)
            Me.columnTROSARINA = New Global.System.Data.DataColumn("TROSARINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA)
            Me.columnPRELEVMAN = New Global.System.Data.DataColumn("PRELEVMAN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRELEVMAN)
            Me.columnMASABRUTO = New Global.System.Data.DataColumn("MASABRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASABRUTO)
            Me.columnNACINPLACANJA = New Global.System.Data.DataColumn("NACINPLACANJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNACINPLACANJA)
            Me.columnMJESTOIZDAVANJA = New Global.System.Data.DataColumn("MJESTOIZDAVANJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTOIZDAVANJA)
            Me.columnPAKOVANJE = New Global.System.Data.DataColumn("PAKOVANJE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAKOVANJE)
            Me.columnPARTNER_DRZAVAID = New Global.System.Data.DataColumn("PARTNER_DRZAVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_DRZAVAID)
            Me.columnLOKACIJA = New Global.System.Data.DataColumn("LOKACIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOKACIJA)
            Me.columnKO = New Global.System.Data.DataColumn("KO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKO)
            Me.columnUSERID = New Global.System.Data.DataColumn("USERID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERID)
            Me.columnJUZER = New Global.System.Data.DataColumn("JUZER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUZER)
            Me.columnART_ZAMJENSKI = New Global.System.Data.DataColumn("ART_ZAMJENSKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ZAMJENSKI)
            Me.columnISPORUKA = New Global.System.Data.DataColumn("ISPORUKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISPORUKA)
            Me.columnTROSARINAIZNOS = New Global.System.Data.DataColumn("TROSARINAIZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINAIZNOS)
            Me.columnVOZAC = New Global.System.Data.DataColumn("VOZAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOZAC)
            Me.columnRMZ_ISPORUKA_NACIN = New Global.System.Data.DataColumn("RMZ_ISPORUKA_NACIN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_NACIN)
            Me.columnRMZ_ISPORUKA_BESPLATNA = New Global.System.Data.DataColumn("RMZ_ISPORUKA_BESPLATNA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_BESPLATNA)
            Me.columnRMZ_ISPORUKA_STATUS = New Global.System.Data.DataColumn("RMZ_ISPORUKA_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_STATUS)
            Me.columnPARTNER_KANTON = New Global.System.Data.DataColumn("PARTNER_KANTON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_KANTON)
            Me.columnOZNAKA = New Global.System.Data.DataColumn("OZNAKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZNAKA)
            Me.columnUGOVOR = New Global.System.Data.DataColumn("UGOVOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGOVOR)
            Me.columnUG_DATUMUGOVORA = New Global.System.Data.DataColumn("UG_DATUMUGOVORA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_DATUMUGOVORA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFakturaRow() As FakturaRow
            Return CType(Me.NewRow,FakturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FakturaRowChangedEvent) Is Nothing) Then
                RaiseEvent FakturaRowChanged(Me, New FakturaRowChangeEvent(CType(e.Row,FakturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FakturaRowChangingEvent) Is Nothing) Then
                RaiseEvent FakturaRowChanging(Me, New FakturaRowChangeEvent(CType(e.Row,FakturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FakturaRowDeletedEvent) Is Nothing) Then
                RaiseEvent FakturaRowDeleted(Me, New FakturaRowChangeEvent(CType(e.Row,FakturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FakturaRowDeletingEvent) Is Nothing) Then
                RaiseEvent FakturaRowDeleting(Me, New FakturaRowChangeEvent(CType(e.Row,FakturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFakturaRow(ByVal row As FakturaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RMIzvjestaji = New RMIzvjestaji
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FakturaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GarancijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of GarancijaRow)
        
        Private columnST1 As Global.System.Data.DataColumn
        
        Private columnST2 As Global.System.Data.DataColumn
        
        Private columnST3 As Global.System.Data.DataColumn
        
        Private columnST4 As Global.System.Data.DataColumn
        
        Private columnST5 As Global.System.Data.DataColumn
        
        Private columnBR1 As Global.System.Data.DataColumn
        
        Private columnBR2 As Global.System.Data.DataColumn
        
        Private columnFAZID As Global.System.Data.DataColumn
        
        Private columnFA1 As Global.System.Data.DataColumn
        
        Private columnFA2 As Global.System.Data.DataColumn
        
        Private columnFA3 As Global.System.Data.DataColumn
        
        Private columnFA4 As Global.System.Data.DataColumn
        
        Private columnFA5 As Global.System.Data.DataColumn
        
        Private columnFB1 As Global.System.Data.DataColumn
        
        Private columnFB2 As Global.System.Data.DataColumn
        
        Private columnFB3 As Global.System.Data.DataColumn
        
        Private columnFB4 As Global.System.Data.DataColumn
        
        Private columnFB5 As Global.System.Data.DataColumn
        
        Private columnDOK As Global.System.Data.DataColumn
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnFA6 As Global.System.Data.DataColumn
        
        Private columnFA7 As Global.System.Data.DataColumn
        
        Private columnFB6 As Global.System.Data.DataColumn
        
        Private columnFB7 As Global.System.Data.DataColumn
        
        Private columnDODATNIOPIS As Global.System.Data.DataColumn
        
        Private columnISPORUKA As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnOZNAKA As Global.System.Data.DataColumn
        
        Private columnARTIKAL_GRUPA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Garancija"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ST2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnST2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ST3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnST3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ST4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnST4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ST5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnST5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FAZIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAZID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GarancijaRowChanging As GarancijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GarancijaRowChanged As GarancijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GarancijaRowDeleting As GarancijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GarancijaRowDeleted As GarancijaRowChangeEventHandler
        
    End Class
    
End Class
