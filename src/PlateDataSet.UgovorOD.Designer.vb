Option Strict Off
Option Explicit On

Imports System

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UgovorODDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgovorODRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBROJ As Global.System.Data.DataColumn
        
        Private columnDATUM As Global.System.Data.DataColumn
        
        Private columnVD As Global.System.Data.DataColumn
        
        Private columnENTITET As Global.System.Data.DataColumn
        
        Private columnPARTNER As Global.System.Data.DataColumn
        
        Private columnOBRJED As Global.System.Data.DataColumn
        
        Private columnBRUTOII As Global.System.Data.DataColumn
        
        Private columnPORN As Global.System.Data.DataColumn
        
        Private columnPORV As Global.System.Data.DataColumn
        
        Private columnPIO As Global.System.Data.DataColumn
        
        Private columnBRUTO As Global.System.Data.DataColumn
        
        Private columnOLAKSICA As Global.System.Data.DataColumn
        
        Private columnOSNOVICA As Global.System.Data.DataColumn
        
        Private columnZDR As Global.System.Data.DataColumn
        
        Private columnOSNOVICAPOREZ As Global.System.Data.DataColumn
        
        Private columnPOREZ As Global.System.Data.DataColumn
        
        Private columnNETO As Global.System.Data.DataColumn
        
        Private columnPartnerIme As Global.System.Data.DataColumn
        
        Private columnPartnerJMB As Global.System.Data.DataColumn
        
        Private columnPartnerAdresa As Global.System.Data.DataColumn
        
        Private columnNaslovIsplate As Global.System.Data.DataColumn
        
        Private columnOSNOVICA2 As Global.System.Data.DataColumn
        
        Private columnZDR2 As Global.System.Data.DataColumn
        
        Private columnPIO2 As Global.System.Data.DataColumn
        
        Private columnOSNOVICAPOREZ2 As Global.System.Data.DataColumn
        
        Private columnPOREZ2 As Global.System.Data.DataColumn
        
        Private columnDATUMDO As Global.System.Data.DataColumn
        
        Private columnDATUMISPLATE As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event UgovorODRowDeleted As UgovorODRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddUgovorODRow(ByVal row As UgovorODRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddUgovorODRow(ByVal ID As Integer, ByVal BROJ As Integer, ByVal DATUM As Date, ByVal VD As Short, ByVal ENTITET As Short, ByVal PARTNER As String, ByVal OBRJED As String, ByVal BRUTOII As Decimal, ByVal PORN As Decimal, ByVal PORV As Decimal, ByVal PIO As Decimal, ByVal BRUTO As Decimal, ByVal OLAKSICA As Decimal, ByVal OSNOVICA As Decimal, ByVal ZDR As Decimal, ByVal OSNOVICAPOREZ As Decimal, ByVal POREZ As Decimal, ByVal NETO As Decimal, ByVal PartnerIme As String, ByVal PartnerJMB As String, ByVal PartnerAdresa As String, ByVal NaslovIsplate As String, ByVal OSNOVICA2 As Decimal, ByVal ZDR2 As Decimal, ByVal PIO2 As Decimal, ByVal OSNOVICAPOREZ2 As String, ByVal POREZ2 As Decimal, ByVal DATUMDO As Date, ByVal DATUMISPLATE As Date) As UgovorODRow
            Dim rowUgovorODRow As UgovorODRow = CType(Me.NewRow,UgovorODRow)
            Dim columnValuesArray() As Object = New Object() {ID, BROJ, DATUM, VD, ENTITET, PARTNER, OBRJED, BRUTOII, PORN, PORV, PIO, BRUTO, OLAKSICA, OSNOVICA, ZDR, OSNOVICAPOREZ, POREZ, NETO, PartnerIme, PartnerJMB, PartnerAdresa, NaslovIsplate, OSNOVICA2, ZDR2, PIO2, OSNOVICAPOREZ2, POREZ2, DATUMDO, DATUMISPLATE}
            rowUgovorODRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUgovorODRow)
            Return rowUgovorODRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UgovorODDataTable = CType(MyBase.Clone,UgovorODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgovorODDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBROJ = MyBase.Columns("BROJ")
            Me.columnDATUM = MyBase.Columns("DATUM")
            Me.columnVD = MyBase.Columns("VD")
            Me.columnENTITET = MyBase.Columns("ENTITET")
            Me.columnPARTNER = MyBase.Columns("PARTNER")
            Me.columnOBRJED = MyBase.Columns("OBRJED")
            Me.columnBRUTOII = MyBase.Columns("BRUTOII")
            Me.columnPORN = MyBase.Columns("PORN")
            Me.columnPORV = MyBase.Columns("PORV")
            Me.columnPIO = MyBase.Columns("PIO")
            Me.columnBRUTO = MyBase.Columns("BRUTO")
            Me.columnOLAKSICA = MyBase.Columns("OLAKSICA")
            Me.columnOSNOVICA = MyBase.Columns("OSNOVICA")
            Me.columnZDR = MyBase.Columns("ZDR")
            Me.columnOSNOVICAPOREZ = MyBase.Columns("OSNOVICAPOREZ")
            Me.columnPOREZ = MyBase.Columns("POREZ")
            Me.columnNETO = MyBase.Columns("NETO")
            Me.columnPartnerIme = MyBase.Columns("PartnerIme")
            Me.columnPartnerJMB = MyBase.Columns("PartnerJMB")
            Me.columnPartnerAdresa = MyBase.Columns("PartnerAdresa")
            Me.columnNaslovIsplate = MyBase.Columns("NaslovIsplate")
            Me.columnOSNOVICA2 = MyBase.Columns("OSNOVICA2")
            Me.columnZDR2 = MyBase.Columns("ZDR2")
            Me.columnPIO2 = MyBase.Columns("PIO2")
            Me.columnOSNOVICAPOREZ2 = MyBase.Columns("OSNOVICAPOREZ2")
            Me.columnPOREZ2 = MyBase.Columns("POREZ2")
            Me.columnDATUMDO = MyBase.Columns("DATUMDO")
            Me.columnDATUMISPLATE = MyBase.Columns("DATUMISPLATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBROJ = New Global.System.Data.DataColumn("BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnVD = New Global.System.Data.DataColumn("VD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVD)
            Me.columnENTITET = New Global.System.Data.DataColumn("ENTITET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTITET)
            Me.columnPARTNER = New Global.System.Data.DataColumn("PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER)
            Me.columnOBRJED = New Global.System.Data.DataColumn("OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED)
            Me.columnBRUTOII = New Global.System.Data.DataColumn("BRUTOII", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTOII)
            Me.columnPORN = New Global.System.Data.DataColumn("PORN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORN)
            Me.columnPORV = New Global.System.Data.DataColumn("PORV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORV)
            Me.columnPIO = New Global.System.Data.DataColumn("PIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIO)
            Me.columnBRUTO = New Global.System.Data.DataColumn("BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTO)
            Me.columnOLAKSICA = New Global.System.Data.DataColumn("OLAKSICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOLAKSICA)
            Me.columnOSNOVICA = New Global.System.Data.DataColumn("OSNOVICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICA)
            Me.columnZDR = New Global.System.Data.DataColumn("ZDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDR)
            Me.columnOSNOVICAPOREZ = New Global.System.Data.DataColumn("OSNOVICAPOREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICAPOREZ)
            Me.columnPOREZ = New Global.System.Data.DataColumn("POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ)
            Me.columnNETO = New Global.System.Data.DataColumn("NETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETO)
            Me.columnPartnerIme = New Global.System.Data.DataColumn("PartnerIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerIme)
            Me.columnPartnerJMB = New Global.System.Data.DataColumn("PartnerJMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerJMB)
            Me.columnPartnerAdresa = New Global.System.Data.DataColumn("PartnerAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerAdresa)
            Me.columnNaslovIsplate = New Global.System.Data.DataColumn("NaslovIsplate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaslovIsplate)
            Me.columnOSNOVICA2 = New Global.System.Data.DataColumn("OSNOVICA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICA2)
            Me.columnZDR2 = New Global.System.Data.DataColumn("ZDR2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDR2)
            Me.columnPIO2 = New Global.System.Data.DataColumn("PIO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIO2)
            Me.columnOSNOVICAPOREZ2 = New Global.System.Data.DataColumn("OSNOVICAPOREZ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICAPOREZ2)
            Me.columnPOREZ2 = New Global.System.Data.DataColumn("POREZ2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ2)
            Me.columnDATUMDO = New Global.System.Data.DataColumn("DATUMDO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMDO)
            Me.columnDATUMISPLATE = New Global.System.Data.DataColumn("DATUMISPLATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMISPLATE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewUgovorODRow() As UgovorODRow
            Return CType(Me.NewRow,UgovorODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgovorODRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgovorODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UgovorODRowChangedEvent) Is Nothing) Then
                RaiseEvent UgovorODRowChanged(Me, New UgovorODRowChangeEvent(CType(e.Row,UgovorODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UgovorODRowChangingEvent) Is Nothing) Then
                RaiseEvent UgovorODRowChanging(Me, New UgovorODRowChangeEvent(CType(e.Row,UgovorODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UgovorODRowDeletedEvent) Is Nothing) Then
                RaiseEvent UgovorODRowDeleted(Me, New UgovorODRowChangeEvent(CType(e.Row,UgovorODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UgovorODRowDeletingEvent) Is Nothing) Then
                RaiseEvent UgovorODRowDeleting(Me, New UgovorODRowChangeEvent(CType(e.Row,UgovorODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveUgovorODRow(ByVal row As UgovorODRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PlateDataSet = New PlateDataSet()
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
            attribute2.FixedValue = "UgovorODDataTable"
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
    Partial Public Class UgovoriODGodDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgovoriODGodRow)
        
        Private columnJMBG As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnOSNOV As Global.System.Data.DataColumn
        
        Private columnPRIHOD As Global.System.Data.DataColumn
        
        Private columnRASHOD As Global.System.Data.DataColumn
        
        Private columnDOHODAK As Global.System.Data.DataColumn
        
        Private columnZDR As Global.System.Data.DataColumn
        
        Private columnOSNPOR As Global.System.Data.DataColumn
        
        Private columnPOR As Global.System.Data.DataColumn
        
        Private columnNETO As Global.System.Data.DataColumn
        
        Private columnPIO As Global.System.Data.DataColumn
        
        Private columnDATUMISPLATE As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UgovoriODGod"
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
        Public ReadOnly Property JMBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMBG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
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
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OSNOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRIHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RASHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRASHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOHODAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOHODAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ZDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OSNPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATUMISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMISPLATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UgovoriODGodRow
            Get
                Return CType(Me.Rows(index),UgovoriODGodRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event UgovoriODGodRowChanging As UgovoriODGodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event UgovoriODGodRowChanged As UgovoriODGodRowChangeEventHandler
        
    End Class
    
End Class
