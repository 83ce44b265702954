Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZahjtevZaOvjeravanjeDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZahjtevZaOvjeravanjeDTRow)
        
        Private columnNARUCILAC_NAZIV As Global.System.Data.DataColumn
        
        Private columnNARUCILAC_ID As Global.System.Data.DataColumn
        
        Private columnNARUCILAC_ADRESA As Global.System.Data.DataColumn
        
        Private columnNARUCILAC_TELEFON As Global.System.Data.DataColumn
        
        Private columnNARUCILAC_EMAIL As Global.System.Data.DataColumn
        
        Private columnNARUCILAC_KONTAKT As Global.System.Data.DataColumn
        
        Private columnMJERILO_NAZIV As Global.System.Data.DataColumn
        
        Private columnMJERILO_PROIZVODJAC As Global.System.Data.DataColumn
        
        Private columnMJERILO_TIP As Global.System.Data.DataColumn
        
        Private columnMJERILO_SERIJSKI As Global.System.Data.DataColumn
        
        Private columnMJERILO_KLASA As Global.System.Data.DataColumn
        
        Private columnMJERILO_PODRUCJE As Global.System.Data.DataColumn
        
        Private columnMJERILO_MJESTO As Global.System.Data.DataColumn
        
        Private columnMJERILO_OZNAKA As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnDOK As Global.System.Data.DataColumn
        
        Private columnDATDOK As Global.System.Data.DataColumn
        
        Private columnSERVISER As Global.System.Data.DataColumn
        
        Private columnOPISKVARA As Global.System.Data.DataColumn
        
        Private columnREZERVNI As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATDOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SERVISERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVISER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OPISKVARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPISKVARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property REZERVNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZERVNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZahjtevZaOvjeravanjeDTRow
            Get
                Return CType(Me.Rows(index),ZahjtevZaOvjeravanjeDTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ZahjtevZaOvjeravanjeDTRowChanging As ZahjtevZaOvjeravanjeDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ZahjtevZaOvjeravanjeDTRowChanged As ZahjtevZaOvjeravanjeDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ZahjtevZaOvjeravanjeDTRowDeleting As ZahjtevZaOvjeravanjeDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ZahjtevZaOvjeravanjeDTRowDeleted As ZahjtevZaOvjeravanjeDTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddZahjtevZaOvjeravanjeDTRow(ByVal row As ZahjtevZaOvjeravanjeDTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddZahjtevZaOvjeravanjeDTRow(ByVal NARUCILAC_NAZIV As String, ByVal NARUCILAC_ID As String, ByVal NARUCILAC_ADRESA As String, ByVal NARUCILAC_TELEFON As String, ByVal NARUCILAC_EMAIL As String, ByVal NARUCILAC_KONTAKT As String, ByVal MJERILO_NAZIV As String, ByVal MJERILO_PROIZVODJAC As String, ByVal MJERILO_TIP As String, ByVal MJERILO_SERIJSKI As String, ByVal MJERILO_KLASA As String, ByVal MJERILO_PODRUCJE As String, ByVal MJERILO_MJESTO As String, ByVal MJERILO_OZNAKA As String, ByVal NAPOMENA As String, ByVal DOK As String, ByVal DATDOK As Date, ByVal SERVISER As String, ByVal OPISKVARA As String, ByVal REZERVNI As String, ByVal GRUPA As String) As ZahjtevZaOvjeravanjeDTRow
            Dim rowZahjtevZaOvjeravanjeDTRow As ZahjtevZaOvjeravanjeDTRow = CType(Me.NewRow,ZahjtevZaOvjeravanjeDTRow)
            Dim columnValuesArray() As Object = New Object() {NARUCILAC_NAZIV, NARUCILAC_ID, NARUCILAC_ADRESA, NARUCILAC_TELEFON, NARUCILAC_EMAIL, NARUCILAC_KONTAKT, MJERILO_NAZIV, MJERILO_PROIZVODJAC, MJERILO_TIP, MJERILO_SERIJSKI, MJERILO_KLASA, MJERILO_PODRUCJE, MJERILO_MJESTO, MJERILO_OZNAKA, NAPOMENA, DOK, DATDOK, SERVISER, OPISKVARA, REZERVNI, GRUPA}
            rowZahjtevZaOvjeravanjeDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZahjtevZaOvjeravanjeDTRow)
            Return rowZahjtevZaOvjeravanjeDTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZahjtevZaOvjeravanjeDTDataTable = CType(MyBase.Clone,ZahjtevZaOvjeravanjeDTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZahjtevZaOvjeravanjeDTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNARUCILAC_NAZIV = MyBase.Columns("NARUCILAC_NAZIV")
            Me.columnNARUCILAC_ID = MyBase.Columns("NARUCILAC_ID")
            Me.columnNARUCILAC_ADRESA = MyBase.Columns("NARUCILAC_ADRESA")
            Me.columnNARUCILAC_TELEFON = MyBase.Columns("NARUCILAC_TELEFON")
            Me.columnNARUCILAC_EMAIL = MyBase.Columns("NARUCILAC_EMAIL")
            Me.columnNARUCILAC_KONTAKT = MyBase.Columns("NARUCILAC_KONTAKT")
            Me.columnMJERILO_NAZIV = MyBase.Columns("MJERILO_NAZIV")
            Me.columnMJERILO_PROIZVODJAC = MyBase.Columns("MJERILO_PROIZVODJAC")
            Me.columnMJERILO_TIP = MyBase.Columns("MJERILO_TIP")
            Me.columnMJERILO_SERIJSKI = MyBase.Columns("MJERILO_SERIJSKI")
            Me.columnMJERILO_KLASA = MyBase.Columns("MJERILO_KLASA")
            Me.columnMJERILO_PODRUCJE = MyBase.Columns("MJERILO_PODRUCJE")
            Me.columnMJERILO_MJESTO = MyBase.Columns("MJERILO_MJESTO")
            Me.columnMJERILO_OZNAKA = MyBase.Columns("MJERILO_OZNAKA")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnDOK = MyBase.Columns("DOK")
            Me.columnDATDOK = MyBase.Columns("DATDOK")
            Me.columnSERVISER = MyBase.Columns("SERVISER")
            Me.columnOPISKVARA = MyBase.Columns("OPISKVARA")
            Me.columnREZERVNI = MyBase.Columns("REZERVNI")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNARUCILAC_NAZIV = New Global.System.Data.DataColumn("NARUCILAC_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_NAZIV)
            Me.columnNARUCILAC_ID = New Global.System.Data.DataColumn("NARUCILAC_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_ID)
            Me.columnNARUCILAC_ADRESA = New Global.System.Data.DataColumn("NARUCILAC_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_ADRESA)
            Me.columnNARUCILAC_TELEFON = New Global.System.Data.DataColumn("NARUCILAC_TELEFON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_TELEFON)
            Me.columnNARUCILAC_EMAIL = New Global.System.Data.DataColumn("NARUCILAC_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_EMAIL)
            Me.columnNARUCILAC_KONTAKT = New Global.System.Data.DataColumn("NARUCILAC_KONTAKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCILAC_KONTAKT)
            Me.columnMJERILO_NAZIV = New Global.System.Data.DataColumn("MJERILO_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_NAZIV)
            Me.columnMJERILO_PROIZVODJAC = New Global.System.Data.DataColumn("MJERILO_PROIZVODJAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_PROIZVODJAC)
            Me.columnMJERILO_TIP = New Global.System.Data.DataColumn("MJERILO_TIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_TIP)
            Me.columnMJERILO_SERIJSKI = New Global.System.Data.DataColumn("MJERILO_SERIJSKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_SERIJSKI)
            Me.columnMJERILO_KLASA = New Global.System.Data.DataColumn("MJERILO_KLASA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_KLASA)
            Me.columnMJERILO_PODRUCJE = New Global.System.Data.DataColumn("MJERILO_PODRUCJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_PODRUCJE)
            Me.columnMJERILO_MJESTO = New Global.System.Data.DataColumn("MJERILO_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_MJESTO)
            Me.columnMJERILO_OZNAKA = New Global.System.Data.DataColumn("MJERILO_OZNAKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERILO_OZNAKA)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnDOK = New Global.System.Data.DataColumn("DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOK)
            Me.columnDATDOK = New Global.System.Data.DataColumn("DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATDOK)
            Me.columnSERVISER = New Global.System.Data.DataColumn("SERVISER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVISER)
            Me.columnOPISKVARA = New Global.System.Data.DataColumn("OPISKVARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPISKVARA)
            Me.columnREZERVNI = New Global.System.Data.DataColumn("REZERVNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZERVNI)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewZahjtevZaOvjeravanjeDTRow() As ZahjtevZaOvjeravanjeDTRow
            Return CType(Me.NewRow,ZahjtevZaOvjeravanjeDTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZahjtevZaOvjeravanjeDTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZahjtevZaOvjeravanjeDTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZahjtevZaOvjeravanjeDTRowChangedEvent) Is Nothing) Then
                RaiseEvent ZahjtevZaOvjeravanjeDTRowChanged(Me, New ZahjtevZaOvjeravanjeDTRowChangeEvent(CType(e.Row,ZahjtevZaOvjeravanjeDTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZahjtevZaOvjeravanjeDTRowChangingEvent) Is Nothing) Then
                RaiseEvent ZahjtevZaOvjeravanjeDTRowChanging(Me, New ZahjtevZaOvjeravanjeDTRowChangeEvent(CType(e.Row,ZahjtevZaOvjeravanjeDTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZahjtevZaOvjeravanjeDTRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZahjtevZaOvjeravanjeDTRowDeleted(Me, New ZahjtevZaOvjeravanjeDTRowChangeEvent(CType(e.Row,ZahjtevZaOvjeravanjeDTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZahjtevZaOvjeravanjeDTRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZahjtevZaOvjeravanjeDTRowDeleting(Me, New ZahjtevZaOvjeravanjeDTRowChangeEvent(CType(e.Row,ZahjtevZaOvjeravanjeDTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveZahjtevZaOvjeravanjeDTRow(ByVal row As ZahjtevZaOvjeravanjeDTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RMIzvjestaji = New RMIzvjestaji()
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
            attribute2.FixedValue = "ZahjtevZaOvjeravanjeDTDataTable"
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
    Partial Public Class PolitikeDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of PolitikeDTRow)
        
        Private columnKATEGORIJA As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnJM As Global.System.Data.DataColumn
        
        Private columnKOL As Global.System.Data.DataColumn
        
        Private columnMPC As Global.System.Data.DataColumn
        
        Private columnPOPUSTPOS As Global.System.Data.DataColumn
        
        Private columnMARZAV As Global.System.Data.DataColumn
        
        Private columnMPV As Global.System.Data.DataColumn
        
        Private columnPOPUSTV As Global.System.Data.DataColumn
        
        Private columnPOPUSTRACUNICA As Global.System.Data.DataColumn
        
        Private columnPOPUSTOPIS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PolitikeDT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
