Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KartonZaposlenog_DTDataTable
        Inherits Global.System.Data.TypedTableBase(Of KartonZaposlenog_DTRow)
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnJMBG As Global.System.Data.DataColumn
        
        Private columnLK As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnGRAD As Global.System.Data.DataColumn
        
        Private columnKANTON As Global.System.Data.DataColumn
        
        Private columnDRZAVA As Global.System.Data.DataColumn
        
        Private columnZIP As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnMOB As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnWEB As Global.System.Data.DataColumn
        
        Private columnRODITELJ As Global.System.Data.DataColumn
        
        Private columnBANKA1NAZIV As Global.System.Data.DataColumn
        
        Private columnBANKA1RACUN As Global.System.Data.DataColumn
        
        Private columnBANKA2NAZIV As Global.System.Data.DataColumn
        
        Private columnBANKA2RACUN As Global.System.Data.DataColumn
        
        Private columnDIREKTOR As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnZAMIMANJE As Global.System.Data.DataColumn
        
        Private columnSRTUCNA As Global.System.Data.DataColumn
        
        Private columnRADNOMJESTO As Global.System.Data.DataColumn
        
        Private columnODJEL As Global.System.Data.DataColumn
        
        Private columnSPOL As Global.System.Data.DataColumn
        
        Private columnBROJDJECE As Global.System.Data.DataColumn
        
        Private columnBRACNOSTANJE As Global.System.Data.DataColumn
        
        Private columnDATROD As Global.System.Data.DataColumn
        
        Private columnZDRBROJ As Global.System.Data.DataColumn
        
        Private columnMJESTOISPLATE As Global.System.Data.DataColumn
        
        Private columnTEKUCI As Global.System.Data.DataColumn
        
        Private columnKOEFPLATE As Global.System.Data.DataColumn
        
        Private columnLICNIKOEF As Global.System.Data.DataColumn
        
        Private columnMRGODINE As Global.System.Data.DataColumn
        
        Private columnDOSAO As Global.System.Data.DataColumn
        
        Private columnOTISAO As Global.System.Data.DataColumn
        
        Private columnOBRJED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnJMBG = New Global.System.Data.DataColumn("JMBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJMBG)
            Me.columnLK = New Global.System.Data.DataColumn("LK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLK)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnGRAD = New Global.System.Data.DataColumn("GRAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRAD)
            Me.columnKANTON = New Global.System.Data.DataColumn("KANTON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANTON)
            Me.columnDRZAVA = New Global.System.Data.DataColumn("DRZAVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA)
            Me.columnZIP = New Global.System.Data.DataColumn("ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIP)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnMOB = New Global.System.Data.DataColumn("MOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOB)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnWEB = New Global.System.Data.DataColumn("WEB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB)
            Me.columnRODITELJ = New Global.System.Data.DataColumn("RODITELJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRODITELJ)
            Me.columnBANKA1NAZIV = New Global.System.Data.DataColumn("BANKA1NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA1NAZIV)
            Me.columnBANKA1RACUN = New Global.System.Data.DataColumn("BANKA1RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA1RACUN)
            Me.columnBANKA2NAZIV = New Global.System.Data.DataColumn("BANKA2NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA2NAZIV)
            Me.columnBANKA2RACUN = New Global.System.Data.DataColumn("BANKA2RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA2RACUN)
            Me.columnDIREKTOR = New Global.System.Data.DataColumn("DIREKTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIREKTOR)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnZAMIMANJE = New Global.System.Data.DataColumn("ZAMIMANJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAMIMANJE)
            Me.columnSRTUCNA = New Global.System.Data.DataColumn("SRTUCNA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRTUCNA)
            Me.columnRADNOMJESTO = New Global.System.Data.DataColumn("RADNOMJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNOMJESTO)
            Me.columnODJEL = New Global.System.Data.DataColumn("ODJEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODJEL)
            Me.columnSPOL = New Global.System.Data.DataColumn("SPOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPOL)
            Me.columnBROJDJECE = New Global.System.Data.DataColumn("BROJDJECE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJDJECE)
            Me.columnBRACNOSTANJE = New Global.System.Data.DataColumn("BRACNOSTANJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRACNOSTANJE)
            Me.columnDATROD = New Global.System.Data.DataColumn("DATROD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATROD)
            Me.columnZDRBROJ = New Global.System.Data.DataColumn("ZDRBROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRBROJ)
            Me.columnMJESTOISPLATE = New Global.System.Data.DataColumn("MJESTOISPLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTOISPLATE)
            Me.columnTEKUCI = New Global.System.Data.DataColumn("TEKUCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKUCI)
            Me.columnKOEFPLATE = New Global.System.Data.DataColumn("KOEFPLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOEFPLATE)
            Me.columnLICNIKOEF = New Global.System.Data.DataColumn("LICNIKOEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICNIKOEF)
            Me.columnMRGODINE = New Global.System.Data.DataColumn("MRGODINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRGODINE)
            Me.columnDOSAO = New Global.System.Data.DataColumn("DOSAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOSAO)
            Me.columnOTISAO = New Global.System.Data.DataColumn("OTISAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTISAO)
            Me.columnOBRJED = New Global.System.Data.DataColumn("OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewKartonZaposlenog_DTRow() As KartonZaposlenog_DTRow
            Return CType(Me.NewRow,KartonZaposlenog_DTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KartonZaposlenog_DTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KartonZaposlenog_DTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KartonZaposlenog_DTRowChangedEvent) Is Nothing) Then
                RaiseEvent KartonZaposlenog_DTRowChanged(Me, New KartonZaposlenog_DTRowChangeEvent(CType(e.Row,KartonZaposlenog_DTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KartonZaposlenog_DTRowChangingEvent) Is Nothing) Then
                RaiseEvent KartonZaposlenog_DTRowChanging(Me, New KartonZaposlenog_DTRowChangeEvent(CType(e.Row,KartonZaposlenog_DTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KartonZaposlenog_DTRowDeletedEvent) Is Nothing) Then
                RaiseEvent KartonZaposlenog_DTRowDeleted(Me, New KartonZaposlenog_DTRowChangeEvent(CType(e.Row,KartonZaposlenog_DTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KartonZaposlenog_DTRowDeletingEvent) Is Nothing) Then
                RaiseEvent KartonZaposlenog_DTRowDeleting(Me, New KartonZaposlenog_DTRowChangeEvent(CType(e.Row,KartonZaposlenog_DTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveKartonZaposlenog_DTRow(ByVal row As KartonZaposlenog_DTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Reports = New DS_Reports()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KartonZaposlenog_DTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class DTTenderDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTTenderRow)
        
        Private columnUG_BROJUGOVORA As Global.System.Data.DataColumn
        
        Private columnUG_DATUMUGOVORA As Global.System.Data.DataColumn
        
        Private columnUG_ZAKUPACID As Global.System.Data.DataColumn
        
        Private columnUG_NAPOMENA As Global.System.Data.DataColumn
        
        Private columnUG_ZAVRSETKA As Global.System.Data.DataColumn
        
        Private columnUG_NASLOV As Global.System.Data.DataColumn
        
        Private columnUG_TOTALVRIJEDNOST As Global.System.Data.DataColumn
        
        Private columnUG_ANEXUGOVORA As Global.System.Data.DataColumn
        
        Private columnUG_BUDZKONTO As Global.System.Data.DataColumn
        
        Private columnUGS_SIFRA As Global.System.Data.DataColumn
        
        Private columnUGS_TRAZENAKOLICINA As Global.System.Data.DataColumn
        
        Private columnUGS_UGOVORENAVPC As Global.System.Data.DataColumn
        
        Private columnUGS_UGOVORENAMPC As Global.System.Data.DataColumn
        
        Private columnPartnerNaziv As Global.System.Data.DataColumn
        
        Private columnArtikalNaziv As Global.System.Data.DataColumn
        
        Private columnVPV As Global.System.Data.DataColumn
        
        Private columnMPV As Global.System.Data.DataColumn
        
        Private columnKontoNaziv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTTender"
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
        Public ReadOnly Property UG_BROJUGOVORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_BROJUGOVORA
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_ZAKUPACIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_ZAKUPACID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_NAPOMENA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_ZAVRSETKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_ZAVRSETKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_NASLOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_NASLOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_TOTALVRIJEDNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_TOTALVRIJEDNOST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_ANEXUGOVORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_ANEXUGOVORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UG_BUDZKONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_BUDZKONTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UGS_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGS_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UGS_TRAZENAKOLICINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGS_TRAZENAKOLICINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UGS_UGOVORENAVPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGS_UGOVORENAVPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UGS_UGOVORENAMPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGS_UGOVORENAMPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PartnerNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArtikalNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikalNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KontoNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoNaziv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTTenderRow
            Get
                Return CType(Me.Rows(index),DTTenderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTTenderRowChanging As DTTenderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTTenderRowChanged As DTTenderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTTenderRowDeleting As DTTenderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTTenderRowDeleted As DTTenderRowChangeEventHandler
        
    End Class
    
End Class
