Option Strict Off
Option Explicit On

Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RAD1DataTable
        Inherits Global.System.Data.TypedTableBase(Of RAD1Row)
        Private columnOBRJED As Global.System.Data.DataColumn
        Private columnOBRJEDJIB As Global.System.Data.DataColumn
        Private columnF11 As Global.System.Data.DataColumn
        Private columnF11Z As Global.System.Data.DataColumn
        Private columnOPCINA As Global.System.Data.DataColumn
        Private columnADRESA As Global.System.Data.DataColumn
        Private columnKANTON As Global.System.Data.DataColumn
        Private columnTEL As Global.System.Data.DataColumn
        Private columnF12 As Global.System.Data.DataColumn
        Private columnF12Z As Global.System.Data.DataColumn
        Private columnF13 As Global.System.Data.DataColumn
        Private columnF13Z As Global.System.Data.DataColumn
        Private columnF14 As Global.System.Data.DataColumn
        Private columnF14Z As Global.System.Data.DataColumn
        Private columnF15 As Global.System.Data.DataColumn
        Private columnF15Z As Global.System.Data.DataColumn
        Private columnF31 As Global.System.Data.DataColumn
        Private columnF31A As Global.System.Data.DataColumn
        Private columnF32 As Global.System.Data.DataColumn
        Private columnF33 As Global.System.Data.DataColumn
        Private columnF34 As Global.System.Data.DataColumn
        Private columnF35 As Global.System.Data.DataColumn
        Private columnF36 As Global.System.Data.DataColumn
        Private columnF361 As Global.System.Data.DataColumn
        Private columnF362 As Global.System.Data.DataColumn
        Private columnF363 As Global.System.Data.DataColumn
        Private columnF364 As Global.System.Data.DataColumn
        Private columnF365 As Global.System.Data.DataColumn
        Private columnF41 As Global.System.Data.DataColumn
        Private columnF42 As Global.System.Data.DataColumn
        Private columnF43 As Global.System.Data.DataColumn
        Private columnF44 As Global.System.Data.DataColumn
        Private columnF45 As Global.System.Data.DataColumn
        Private columnF46 As Global.System.Data.DataColumn
        Private columnF47 As Global.System.Data.DataColumn
        Private columnF48 As Global.System.Data.DataColumn
        Private columnF51 As Global.System.Data.DataColumn
        Private columnF52 As Global.System.Data.DataColumn
        Private columnF53 As Global.System.Data.DataColumn
        Private columnF54 As Global.System.Data.DataColumn
        Private columnF55 As Global.System.Data.DataColumn
        Private columnF56 As Global.System.Data.DataColumn
        Private columnF57 As Global.System.Data.DataColumn
        Private columnF58 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass() 
            Me.columnOBRJED = New Global.System.Data.DataColumn("OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED)
            Me.columnOBRJEDJIB = New Global.System.Data.DataColumn("OBRJEDJIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJEDJIB)
            Me.columnF11 = New Global.System.Data.DataColumn("F11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11)
            Me.columnF11Z = New Global.System.Data.DataColumn("F11Z", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11Z)
            Me.columnOPCINA = New Global.System.Data.DataColumn("OPCINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnKANTON = New Global.System.Data.DataColumn("KANTON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANTON)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnF12 = New Global.System.Data.DataColumn("F12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12)
            Me.columnF12Z = New Global.System.Data.DataColumn("F12Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12Z)
            Me.columnF13 = New Global.System.Data.DataColumn("F13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13)
            Me.columnF13Z = New Global.System.Data.DataColumn("F13Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13Z)
            Me.columnF14 = New Global.System.Data.DataColumn("F14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14)
            Me.columnF14Z = New Global.System.Data.DataColumn("F14Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14Z)
            Me.columnF15 = New Global.System.Data.DataColumn("F15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15)
            Me.columnF15Z = New Global.System.Data.DataColumn("F15Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15Z)
            Me.columnF31 = New Global.System.Data.DataColumn("F31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF31)
            Me.columnF31A = New Global.System.Data.DataColumn("F31A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF31A)
            Me.columnF32 = New Global.System.Data.DataColumn("F32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF32)
            Me.columnF33 = New Global.System.Data.DataColumn("F33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF33)
            Me.columnF34 = New Global.System.Data.DataColumn("F34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF34)
            Me.columnF35 = New Global.System.Data.DataColumn("F35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF35)
            Me.columnF36 = New Global.System.Data.DataColumn("F36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF36)
            Me.columnF361 = New Global.System.Data.DataColumn("F361", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF361)
            Me.columnF362 = New Global.System.Data.DataColumn("F362", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF362)
            Me.columnF363 = New Global.System.Data.DataColumn("F363", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF363)
            Me.columnF364 = New Global.System.Data.DataColumn("F364", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF364)
            Me.columnF365 = New Global.System.Data.DataColumn("F365", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF365)
            Me.columnF41 = New Global.System.Data.DataColumn("F41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41)
            Me.columnF42 = New Global.System.Data.DataColumn("F42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42)
            Me.columnF43 = New Global.System.Data.DataColumn("F43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43)
            Me.columnF44 = New Global.System.Data.DataColumn("F44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44)
            Me.columnF45 = New Global.System.Data.DataColumn("F45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF45)
            Me.columnF46 = New Global.System.Data.DataColumn("F46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF46)
            Me.columnF47 = New Global.System.Data.DataColumn("F47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF47)
            Me.columnF48 = New Global.System.Data.DataColumn("F48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48)
            Me.columnF51 = New Global.System.Data.DataColumn("F51", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF51)
            Me.columnF52 = New Global.System.Data.DataColumn("F52", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF52)
            Me.columnF53 = New Global.System.Data.DataColumn("F53", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF53)
            Me.columnF54 = New Global.System.Data.DataColumn("F54", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF54)
            Me.columnF55 = New Global.System.Data.DataColumn("F55", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF55)
            Me.columnF56 = New Global.System.Data.DataColumn("F56", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF56)
            Me.columnF57 = New Global.System.Data.DataColumn("F57", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF57)
            Me.columnF58 = New Global.System.Data.DataColumn("F58", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF58)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRAD1Row() As RAD1Row
            Return CType(Me.NewRow,RAD1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RAD1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RAD1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RAD1RowChangedEvent) Is Nothing) Then
                RaiseEvent RAD1RowChanged(Me, New RAD1RowChangeEvent(CType(e.Row,RAD1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RAD1RowChangingEvent) Is Nothing) Then
                RaiseEvent RAD1RowChanging(Me, New RAD1RowChangeEvent(CType(e.Row,RAD1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RAD1RowDeletedEvent) Is Nothing) Then
                RaiseEvent RAD1RowDeleted(Me, New RAD1RowChangeEvent(CType(e.Row,RAD1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RAD1RowDeletingEvent) Is Nothing) Then
                RaiseEvent RAD1RowDeleting(Me, New RAD1RowChangeEvent(CType(e.Row,RAD1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRAD1Row(ByVal row As RAD1Row)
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
            attribute2.FixedValue = "RAD1DataTable"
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
    Partial Public Class RAD1GDataTable
        Inherits Global.System.Data.TypedTableBase(Of RAD1GRow)
        
        Private columnOBRJED As Global.System.Data.DataColumn
        
        Private columnOBRJEDJIB As Global.System.Data.DataColumn
        
        Private columnOPCINA As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnKANTON As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnPERIOD As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        Private columnF11 As Global.System.Data.DataColumn
        
        Private columnF12 As Global.System.Data.DataColumn
        
        Private columnF13 As Global.System.Data.DataColumn
        
        Private columnF14 As Global.System.Data.DataColumn
        
        Private columnF11Z As Global.System.Data.DataColumn
        
        Private columnF12Z As Global.System.Data.DataColumn
        
        Private columnF13Z As Global.System.Data.DataColumn
        
        Private columnF14Z As Global.System.Data.DataColumn
        
        Private columnGODINA As Global.System.Data.DataColumn
        
        Private columnF21 As Global.System.Data.DataColumn
        
        Private columnF22 As Global.System.Data.DataColumn
        
        Private columnF23 As Global.System.Data.DataColumn
        
        Private columnF24 As Global.System.Data.DataColumn
        
        Private columnF21Z As Global.System.Data.DataColumn
        
        Private columnF22Z As Global.System.Data.DataColumn
        
        Private columnF23Z As Global.System.Data.DataColumn
        
        Private columnF24Z As Global.System.Data.DataColumn
        
        Private columnF31 As Global.System.Data.DataColumn
        
        Private columnF32 As Global.System.Data.DataColumn
        
        Private columnF33 As Global.System.Data.DataColumn
        
        Private columnF34 As Global.System.Data.DataColumn
        
        Private columnF31Z As Global.System.Data.DataColumn
        
        Private columnF32Z As Global.System.Data.DataColumn
        
        Private columnF33Z As Global.System.Data.DataColumn
        
        Private columnF34Z As Global.System.Data.DataColumn
        
        Private columnF51 As Global.System.Data.DataColumn
        
        Private columnF52 As Global.System.Data.DataColumn
        
        Private columnF53 As Global.System.Data.DataColumn
        
        Private columnF54 As Global.System.Data.DataColumn
        
        Private columnF55 As Global.System.Data.DataColumn
        
        Private columnF56 As Global.System.Data.DataColumn
        
        Private columnF57 As Global.System.Data.DataColumn
        
        Private columnF58 As Global.System.Data.DataColumn
        
        Private columnF59 As Global.System.Data.DataColumn
        
        Private columnF510 As Global.System.Data.DataColumn
        
        Private columnF511 As Global.System.Data.DataColumn
        
        Private columnF51Z As Global.System.Data.DataColumn
        
        Private columnF52Z As Global.System.Data.DataColumn
        
        Private columnF53Z As Global.System.Data.DataColumn
        
        Private columnF54Z As Global.System.Data.DataColumn
        
        Private columnF55Z As Global.System.Data.DataColumn
        
        Private columnF56Z As Global.System.Data.DataColumn
        
        Private columnF57Z As Global.System.Data.DataColumn
        
        Private columnF58Z As Global.System.Data.DataColumn
        
        Private columnF59Z As Global.System.Data.DataColumn
        
        Private columnF510Z As Global.System.Data.DataColumn
        
        Private columnF511Z As Global.System.Data.DataColumn
        
        Private columnF512 As Global.System.Data.DataColumn
        
        Private columnF512Z As Global.System.Data.DataColumn
        
        Private columnF41 As Global.System.Data.DataColumn
        
        Private columnF42 As Global.System.Data.DataColumn
        
        Private columnF43 As Global.System.Data.DataColumn
        
        Private columnF44 As Global.System.Data.DataColumn
        
        Private columnF45 As Global.System.Data.DataColumn
        
        Private columnF46 As Global.System.Data.DataColumn
        
        Private columnF47 As Global.System.Data.DataColumn
        
        Private columnF48 As Global.System.Data.DataColumn
        
        Private columnF49 As Global.System.Data.DataColumn
        
        Private columnF410 As Global.System.Data.DataColumn
        
        Private columnF411 As Global.System.Data.DataColumn
        
        Private columnF41Z As Global.System.Data.DataColumn
        
        Private columnF42Z As Global.System.Data.DataColumn
        
        Private columnF43Z As Global.System.Data.DataColumn
        
        Private columnF44Z As Global.System.Data.DataColumn
        
        Private columnF45Z As Global.System.Data.DataColumn
        
        Private columnF46Z As Global.System.Data.DataColumn
        
        Private columnF47Z As Global.System.Data.DataColumn
        
        Private columnF48Z As Global.System.Data.DataColumn
        
        Private columnF49Z As Global.System.Data.DataColumn
        
        Private columnF410Z As Global.System.Data.DataColumn
        
        Private columnF411Z As Global.System.Data.DataColumn
        
        Private columnF61 As Global.System.Data.DataColumn
        
        Private columnF62 As Global.System.Data.DataColumn
        
        Private columnF63 As Global.System.Data.DataColumn
        
        Private columnF64 As Global.System.Data.DataColumn
        
        Private columnF65 As Global.System.Data.DataColumn
        
        Private columnF66 As Global.System.Data.DataColumn
        
        Private columnF67 As Global.System.Data.DataColumn
        
        Private columnF68 As Global.System.Data.DataColumn
        
        Private columnF69 As Global.System.Data.DataColumn
        
        Private columnF610 As Global.System.Data.DataColumn
        
        Private columnF611 As Global.System.Data.DataColumn
        
        Private columnF612 As Global.System.Data.DataColumn
        
        Private columnF613 As Global.System.Data.DataColumn
        
        Private columnF614 As Global.System.Data.DataColumn
        
        Private columnF615 As Global.System.Data.DataColumn
        
        Private columnF616 As Global.System.Data.DataColumn
        
        Private columnF71A As Global.System.Data.DataColumn
        
        Private columnF72A As Global.System.Data.DataColumn
        
        Private columnF73A As Global.System.Data.DataColumn
        
        Private columnF74A As Global.System.Data.DataColumn
        
        Private columnF75A As Global.System.Data.DataColumn
        
        Private columnF76A As Global.System.Data.DataColumn
        
        Private columnF77A As Global.System.Data.DataColumn
        
        Private columnF78A As Global.System.Data.DataColumn
        
        Private columnF79A As Global.System.Data.DataColumn
        
        Private columnF710A As Global.System.Data.DataColumn
        
        Private columnF711A As Global.System.Data.DataColumn
        
        Private columnF71B As Global.System.Data.DataColumn
        
        Private columnF72B As Global.System.Data.DataColumn
        
        Private columnF73B As Global.System.Data.DataColumn
        
        Private columnF74B As Global.System.Data.DataColumn
        
        Private columnF75B As Global.System.Data.DataColumn
        
        Private columnF76B As Global.System.Data.DataColumn
        
        Private columnF77B As Global.System.Data.DataColumn
        
        Private columnF78B As Global.System.Data.DataColumn
        
        Private columnF79B As Global.System.Data.DataColumn
        
        Private columnF710B As Global.System.Data.DataColumn
        
        Private columnF711B As Global.System.Data.DataColumn
        
        Private columnF71C As Global.System.Data.DataColumn
        
        Private columnF72C As Global.System.Data.DataColumn
        
        Private columnF73C As Global.System.Data.DataColumn
        
        Private columnF74C As Global.System.Data.DataColumn
        
        Private columnF75C As Global.System.Data.DataColumn
        
        Private columnF76C As Global.System.Data.DataColumn
        
        Private columnF77C As Global.System.Data.DataColumn
        
        Private columnF78C As Global.System.Data.DataColumn
        
        Private columnF79C As Global.System.Data.DataColumn
        
        Private columnF710C As Global.System.Data.DataColumn
        
        Private columnF711C As Global.System.Data.DataColumn
        
        Private columnF71D As Global.System.Data.DataColumn
        
        Private columnF72D As Global.System.Data.DataColumn
        
        Private columnF73D As Global.System.Data.DataColumn
        
        Private columnF74D As Global.System.Data.DataColumn
        
        Private columnF75D As Global.System.Data.DataColumn
        
        Private columnF76D As Global.System.Data.DataColumn
        
        Private columnF77D As Global.System.Data.DataColumn
        
        Private columnF78D As Global.System.Data.DataColumn
        
        Private columnF79D As Global.System.Data.DataColumn
        
        Private columnF710D As Global.System.Data.DataColumn
        
        Private columnF711D As Global.System.Data.DataColumn
        
        Private columnSTANJEPRE As Global.System.Data.DataColumn
        
        Private columnSTANJETEK As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RAD1G"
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
        Public ReadOnly Property OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OBRJEDJIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJEDJIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OPCINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPCINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KANTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANTON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIOD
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F11ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F12ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F13ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F14ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GODINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGODINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F21ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF21Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F22ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF22Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F23ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF23Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F24ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF24Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF33
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RAD1GRowChanging As RAD1GRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RAD1GRowChanged As RAD1GRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RAD1GRowDeleting As RAD1GRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RAD1GRowDeleted As RAD1GRowChangeEventHandler
        
    End Class
    
End Class
