Partial Public Class DS_VozilaReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_RadniNalogDataTable
        Inherits Global.System.Data.TypedTableBase(Of DT_RadniNalogRow)
        
        Private columnPARTNEROPIS As Global.System.Data.DataColumn
        
        Private columnVOZILOOPIS As Global.System.Data.DataColumn
        
        Private columnSKLADISTE As Global.System.Data.DataColumn
        
        Private columnDATUM As Global.System.Data.DataColumn
        
        Private columnVOZAC As Global.System.Data.DataColumn
        
        Private columnDATUMUGRADNJE As Global.System.Data.DataColumn
        
        Private columnGODINA As Global.System.Data.DataColumn
        
        Private columnKUBIKAZA As Global.System.Data.DataColumn
        
        Private columnSNAGA As Global.System.Data.DataColumn
        
        Private columnMJESTA As Global.System.Data.DataColumn
        
        Private columnOBLIK As Global.System.Data.DataColumn
        
        Private columnVRSTAVOZILA As Global.System.Data.DataColumn
        
        Private columnSERVISER As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnJM As Global.System.Data.DataColumn
        
        Private columnKOL As Global.System.Data.DataColumn
        
        Private columnSERBR As Global.System.Data.DataColumn
        
        Private columnVRSTASERVISA As Global.System.Data.DataColumn
        
        Private columnIZDATNICA As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnBROJ As Global.System.Data.DataColumn
        
        Private columnSEZ_DIZ As Global.System.Data.DataColumn
        
        Private columnMV_NAZIV As Global.System.Data.DataColumn
        
        Private columnMO_NAZIV As Global.System.Data.DataColumn
        
        Private columnSEZ_BROJ As Global.System.Data.DataColumn
        
        Private columnAUT_SASIJA As Global.System.Data.DataColumn
        
        Private columnTA_BROJTABLICE As Global.System.Data.DataColumn
        
        Private columnSEZ_PRIJEMKM As Global.System.Data.DataColumn
        
        Private columnSEZ_NAPOMENAKUPAC As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DT_RadniNalogRowDeleting As DT_RadniNalogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DT_RadniNalogRowDeleted As DT_RadniNalogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDT_RadniNalogRow(ByVal row As DT_RadniNalogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDT_RadniNalogRow( _
                    ByVal PARTNEROPIS As String,  _
                    ByVal VOZILOOPIS As String,  _
                    ByVal SKLADISTE As String,  _
                    ByVal DATUM As String,  _
                    ByVal VOZAC As String,  _
                    ByVal DATUMUGRADNJE As String,  _
                    ByVal GODINA As String,  _
                    ByVal KUBIKAZA As String,  _
                    ByVal SNAGA As String,  _
                    ByVal MJESTA As String,  _
                    ByVal OBLIK As String,  _
                    ByVal VRSTAVOZILA As String,  _
                    ByVal SERVISER As String,  _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal JM As String,  _
                    ByVal KOL As Decimal,  _
                    ByVal SERBR As String,  _
                    ByVal VRSTASERVISA As String,  _
                    ByVal IZDATNICA As String,  _
                    ByVal NAPOMENA As String,  _
                    ByVal BROJ As String,  _
                    ByVal SEZ_DIZ As String,  _
                    ByVal MV_NAZIV As String,  _
                    ByVal MO_NAZIV As String,  _
                    ByVal SEZ_BROJ As String,  _
                    ByVal AUT_SASIJA As String,  _
                    ByVal TA_BROJTABLICE As String,  _
                    ByVal SEZ_PRIJEMKM As String,  _
                    ByVal SEZ_NAPOMENAKUPAC As String) As DT_RadniNalogRow
            Dim rowDT_RadniNalogRow As DT_RadniNalogRow = CType(Me.NewRow,DT_RadniNalogRow)
            Dim columnValuesArray() As Object = New Object() {PARTNEROPIS, VOZILOOPIS, SKLADISTE, DATUM, VOZAC, DATUMUGRADNJE, GODINA, KUBIKAZA, SNAGA, MJESTA, OBLIK, VRSTAVOZILA, SERVISER, SIFRA, NAZIV, JM, KOL, SERBR, VRSTASERVISA, IZDATNICA, NAPOMENA, BROJ, SEZ_DIZ, MV_NAZIV, MO_NAZIV, SEZ_BROJ, AUT_SASIJA, TA_BROJTABLICE, SEZ_PRIJEMKM, SEZ_NAPOMENAKUPAC}
            rowDT_RadniNalogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDT_RadniNalogRow)
            Return rowDT_RadniNalogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DT_RadniNalogDataTable = CType(MyBase.Clone,DT_RadniNalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DT_RadniNalogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPARTNEROPIS = MyBase.Columns("PARTNEROPIS")
            Me.columnVOZILOOPIS = MyBase.Columns("VOZILOOPIS")
            Me.columnSKLADISTE = MyBase.Columns("SKLADISTE")
            Me.columnDATUM = MyBase.Columns("DATUM")
            Me.columnVOZAC = MyBase.Columns("VOZAC")
            Me.columnDATUMUGRADNJE = MyBase.Columns("DATUMUGRADNJE")
            Me.columnGODINA = MyBase.Columns("GODINA")
            Me.columnKUBIKAZA = MyBase.Columns("KUBIKAZA")
            Me.columnSNAGA = MyBase.Columns("SNAGA")
            Me.columnMJESTA = MyBase.Columns("MJESTA")
            Me.columnOBLIK = MyBase.Columns("OBLIK")
            Me.columnVRSTAVOZILA = MyBase.Columns("VRSTAVOZILA")
            Me.columnSERVISER = MyBase.Columns("SERVISER")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnJM = MyBase.Columns("JM")
            Me.columnKOL = MyBase.Columns("KOL")
            Me.columnSERBR = MyBase.Columns("SERBR")
            Me.columnVRSTASERVISA = MyBase.Columns("VRSTASERVISA")
            Me.columnIZDATNICA = MyBase.Columns("IZDATNICA")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnBROJ = MyBase.Columns("BROJ")
            Me.columnSEZ_DIZ = MyBase.Columns("SEZ_DIZ")
            Me.columnMV_NAZIV = MyBase.Columns("MV_NAZIV")
            Me.columnMO_NAZIV = MyBase.Columns("MO_NAZIV")
            Me.columnSEZ_BROJ = MyBase.Columns("SEZ_BROJ")
            Me.columnAUT_SASIJA = MyBase.Columns("AUT_SASIJA")
            Me.columnTA_BROJTABLICE = MyBase.Columns("TA_BROJTABLICE")
            Me.columnSEZ_PRIJEMKM = MyBase.Columns("SEZ_PRIJEMKM")
            Me.columnSEZ_NAPOMENAKUPAC = MyBase.Columns("SEZ_NAPOMENAKUPAC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPARTNEROPIS = New Global.System.Data.DataColumn("PARTNEROPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNEROPIS)
            Me.columnVOZILOOPIS = New Global.System.Data.DataColumn("VOZILOOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOZILOOPIS)
            Me.columnSKLADISTE = New Global.System.Data.DataColumn("SKLADISTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnVOZAC = New Global.System.Data.DataColumn("VOZAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOZAC)
            Me.columnDATUMUGRADNJE = New Global.System.Data.DataColumn("DATUMUGRADNJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMUGRADNJE)
            Me.columnGODINA = New Global.System.Data.DataColumn("GODINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA)
            Me.columnKUBIKAZA = New Global.System.Data.DataColumn("KUBIKAZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUBIKAZA)
            Me.columnSNAGA = New Global.System.Data.DataColumn("SNAGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNAGA)
            Me.columnMJESTA = New Global.System.Data.DataColumn("MJESTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTA)
            Me.columnOBLIK = New Global.System.Data.DataColumn("OBLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBLIK)
            Me.columnVRSTAVOZILA = New Global.System.Data.DataColumn("VRSTAVOZILA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTAVOZILA)
            Me.columnSERVISER = New Global.System.Data.DataColumn("SERVISER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVISER)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnKOL = New Global.System.Data.DataColumn("KOL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOL)
            Me.columnSERBR = New Global.System.Data.DataColumn("SERBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERBR)
            Me.columnVRSTASERVISA = New Global.System.Data.DataColumn("VRSTASERVISA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTASERVISA)
            Me.columnIZDATNICA = New Global.System.Data.DataColumn("IZDATNICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZDATNICA)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnBROJ = New Global.System.Data.DataColumn("BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ)
            Me.columnSEZ_DIZ = New Global.System.Data.DataColumn("SEZ_DIZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEZ_DIZ)
            Me.columnMV_NAZIV = New Global.System.Data.DataColumn("MV_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV_NAZIV)
            Me.columnMO_NAZIV = New Global.System.Data.DataColumn("MO_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO_NAZIV)
            Me.columnSEZ_BROJ = New Global.System.Data.DataColumn("SEZ_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEZ_BROJ)
            Me.columnAUT_SASIJA = New Global.System.Data.DataColumn("AUT_SASIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUT_SASIJA)
            Me.columnTA_BROJTABLICE = New Global.System.Data.DataColumn("TA_BROJTABLICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTA_BROJTABLICE)
            Me.columnSEZ_PRIJEMKM = New Global.System.Data.DataColumn("SEZ_PRIJEMKM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEZ_PRIJEMKM)
            Me.columnSEZ_NAPOMENAKUPAC = New Global.System.Data.DataColumn("SEZ_NAPOMENAKUPAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEZ_NAPOMENAKUPAC)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDT_RadniNalogRow() As DT_RadniNalogRow
            Return CType(Me.NewRow,DT_RadniNalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DT_RadniNalogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DT_RadniNalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DT_RadniNalogRowChangedEvent) Is Nothing) Then
                RaiseEvent DT_RadniNalogRowChanged(Me, New DT_RadniNalogRowChangeEvent(CType(e.Row,DT_RadniNalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DT_RadniNalogRowChangingEvent) Is Nothing) Then
                RaiseEvent DT_RadniNalogRowChanging(Me, New DT_RadniNalogRowChangeEvent(CType(e.Row,DT_RadniNalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DT_RadniNalogRowDeletedEvent) Is Nothing) Then
                RaiseEvent DT_RadniNalogRowDeleted(Me, New DT_RadniNalogRowChangeEvent(CType(e.Row,DT_RadniNalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DT_RadniNalogRowDeletingEvent) Is Nothing) Then
                RaiseEvent DT_RadniNalogRowDeleting(Me, New DT_RadniNalogRowChangeEvent(CType(e.Row,DT_RadniNalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDT_RadniNalogRow(ByVal row As DT_RadniNalogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_VozilaReport = New DS_VozilaReport()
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
            attribute2.FixedValue = "DT_RadniNalogDataTable"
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
    Partial Public Class DT_TUSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DT_TUSRow)
        
        Private columnD01 As Global.System.Data.DataColumn
        
        Private columnD02 As Global.System.Data.DataColumn
        
        Private columnD03 As Global.System.Data.DataColumn
        
        Private columnD04 As Global.System.Data.DataColumn
        
        Private columnD05 As Global.System.Data.DataColumn
        
        Private columnD06 As Global.System.Data.DataColumn
        
        Private columnD07 As Global.System.Data.DataColumn
        
        Private columnD08 As Global.System.Data.DataColumn
        
        Private columnD09 As Global.System.Data.DataColumn
        
        Private columnD10 As Global.System.Data.DataColumn
        
        Private columnD11 As Global.System.Data.DataColumn
        
        Private columnD12 As Global.System.Data.DataColumn
        
        Private columnD13 As Global.System.Data.DataColumn
        
        Private columnD14 As Global.System.Data.DataColumn
        
        Private columnD15 As Global.System.Data.DataColumn
        
        Private columnM01 As Global.System.Data.DataColumn
        
        Private columnM02 As Global.System.Data.DataColumn
        
        Private columnM03 As Global.System.Data.DataColumn
        
        Private columnM04 As Global.System.Data.DataColumn
        
        Private columnM05 As Global.System.Data.DataColumn
        
        Private columnM06 As Global.System.Data.DataColumn
        
        Private columnM08 As Global.System.Data.DataColumn
        
        Private columnM09 As Global.System.Data.DataColumn
        
        Private columnM10 As Global.System.Data.DataColumn
        
        Private columnM11 As Global.System.Data.DataColumn
        
        Private columnM12 As Global.System.Data.DataColumn
        
        Private columnM13 As Global.System.Data.DataColumn
        
        Private columnM14 As Global.System.Data.DataColumn
        
        Private columnM15 As Global.System.Data.DataColumn
        
        Private columnG01 As Global.System.Data.DataColumn
        
        Private columnG02 As Global.System.Data.DataColumn
        
        Private columnG03 As Global.System.Data.DataColumn
        
        Private columnG04 As Global.System.Data.DataColumn
        
        Private columnG05 As Global.System.Data.DataColumn
        
        Private columnG06 As Global.System.Data.DataColumn
        
        Private columnG07 As Global.System.Data.DataColumn
        
        Private columnG08 As Global.System.Data.DataColumn
        
        Private columnG09 As Global.System.Data.DataColumn
        
        Private columnG10 As Global.System.Data.DataColumn
        
        Private columnG11 As Global.System.Data.DataColumn
        
        Private columnG12 As Global.System.Data.DataColumn
        
        Private columnG13 As Global.System.Data.DataColumn
        
        Private columnG14 As Global.System.Data.DataColumn
        
        Private columnG15 As Global.System.Data.DataColumn
        
        Private columnM07 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_TUS"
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
        Public ReadOnly Property D01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property M01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM01
            End Get
        End Property
        
    End Class
    
End Class
