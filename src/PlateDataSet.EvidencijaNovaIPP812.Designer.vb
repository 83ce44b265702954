Imports LineWin
Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTEvidencijaNovaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTEvidencijaNovaRow)
        
        Private columnMJESEC As Global.System.Data.DataColumn
        
        Private columnGODINA As Global.System.Data.DataColumn
        
        Private columnDIO As Global.System.Data.DataColumn
        
        Private columnIME As Global.System.Data.DataColumn
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnDATUM As Global.System.Data.DataColumn
        
        Private columnPOCETAK As Global.System.Data.DataColumn
        
        Private columnZAVRSETAK As Global.System.Data.DataColumn
        
        Private columnPREKID As Global.System.Data.DataColumn
        
        Private columnUKUPNO As Global.System.Data.DataColumn
        
        Private columnTERENSKI As Global.System.Data.DataColumn
        
        Private columnPRIPRAVNOST As Global.System.Data.DataColumn
        
        Private columnNEPRISUSTVO As Global.System.Data.DataColumn
        
        Private columnOSTALI As Global.System.Data.DataColumn
        
        Private columnSATI As Global.System.Data.DataColumn
        
        Private columnRADNIK As Global.System.Data.DataColumn
        
        Private columnN11 As Global.System.Data.DataColumn
        
        Private columnN12 As Global.System.Data.DataColumn
        
        Private columnN13 As Global.System.Data.DataColumn
        
        Private columnN14 As Global.System.Data.DataColumn
        
        Private columnN15 As Global.System.Data.DataColumn
        
        Private columnN16 As Global.System.Data.DataColumn
        
        Private columnN17 As Global.System.Data.DataColumn
        
        Private columnN18 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTEvidencijaNovaRowChanging As DTEvidencijaNovaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTEvidencijaNovaRowChanged As DTEvidencijaNovaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTEvidencijaNovaRowDeleting As DTEvidencijaNovaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTEvidencijaNovaRowDeleted As DTEvidencijaNovaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDTEvidencijaNovaRow(ByVal row As DTEvidencijaNovaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDTEvidencijaNovaRow( _
                    ByVal MJESEC As String,  _
                    ByVal GODINA As String,  _
                    ByVal DIO As String,  _
                    ByVal IME As String,  _
                    ByVal RBR As Integer,  _
                    ByVal DATUM As String,  _
                    ByVal POCETAK As String,  _
                    ByVal ZAVRSETAK As String,  _
                    ByVal PREKID As String,  _
                    ByVal UKUPNO As String,  _
                    ByVal TERENSKI As String,  _
                    ByVal PRIPRAVNOST As String,  _
                    ByVal NEPRISUSTVO As String,  _
                    ByVal OSTALI As String,  _
                    ByVal SATI As Decimal,  _
                    ByVal RADNIK As String,  _
                    ByVal N11 As String,  _
                    ByVal N12 As String,  _
                    ByVal N13 As String,  _
                    ByVal N14 As String,  _
                    ByVal N15 As String,  _
                    ByVal N16 As String,  _
                    ByVal N17 As String,  _
                    ByVal N18 As String) As DTEvidencijaNovaRow
            Dim rowDTEvidencijaNovaRow As DTEvidencijaNovaRow = CType(Me.NewRow,DTEvidencijaNovaRow)
            Dim columnValuesArray() As Object = New Object() {MJESEC, GODINA, DIO, IME, RBR, DATUM, POCETAK, ZAVRSETAK, PREKID, UKUPNO, TERENSKI, PRIPRAVNOST, NEPRISUSTVO, OSTALI, SATI, RADNIK, N11, N12, N13, N14, N15, N16, N17, N18}
            rowDTEvidencijaNovaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTEvidencijaNovaRow)
            Return rowDTEvidencijaNovaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTEvidencijaNovaDataTable = CType(MyBase.Clone,DTEvidencijaNovaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTEvidencijaNovaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMJESEC = MyBase.Columns("MJESEC")
            Me.columnGODINA = MyBase.Columns("GODINA")
            Me.columnDIO = MyBase.Columns("DIO")
            Me.columnIME = MyBase.Columns("IME")
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnDATUM = MyBase.Columns("DATUM")
            Me.columnPOCETAK = MyBase.Columns("POCETAK")
            Me.columnZAVRSETAK = MyBase.Columns("ZAVRSETAK")
            Me.columnPREKID = MyBase.Columns("PREKID")
            Me.columnUKUPNO = MyBase.Columns("UKUPNO")
            Me.columnTERENSKI = MyBase.Columns("TERENSKI")
            Me.columnPRIPRAVNOST = MyBase.Columns("PRIPRAVNOST")
            Me.columnNEPRISUSTVO = MyBase.Columns("NEPRISUSTVO")
            Me.columnOSTALI = MyBase.Columns("OSTALI")
            Me.columnSATI = MyBase.Columns("SATI")
            Me.columnRADNIK = MyBase.Columns("RADNIK")
            Me.columnN11 = MyBase.Columns("N11")
            Me.columnN12 = MyBase.Columns("N12")
            Me.columnN13 = MyBase.Columns("N13")
            Me.columnN14 = MyBase.Columns("N14")
            Me.columnN15 = MyBase.Columns("N15")
            Me.columnN16 = MyBase.Columns("N16")
            Me.columnN17 = MyBase.Columns("N17")
            Me.columnN18 = MyBase.Columns("N18")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMJESEC = New Global.System.Data.DataColumn("MJESEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESEC)
            Me.columnGODINA = New Global.System.Data.DataColumn("GODINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA)
            Me.columnDIO = New Global.System.Data.DataColumn("DIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIO)
            Me.columnIME = New Global.System.Data.DataColumn("IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME)
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnPOCETAK = New Global.System.Data.DataColumn("POCETAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOCETAK)
            Me.columnZAVRSETAK = New Global.System.Data.DataColumn("ZAVRSETAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAVRSETAK)
            Me.columnPREKID = New Global.System.Data.DataColumn("PREKID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREKID)
            Me.columnUKUPNO = New Global.System.Data.DataColumn("UKUPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKUPNO)
            Me.columnTERENSKI = New Global.System.Data.DataColumn("TERENSKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERENSKI)
            Me.columnPRIPRAVNOST = New Global.System.Data.DataColumn("PRIPRAVNOST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIPRAVNOST)
            Me.columnNEPRISUSTVO = New Global.System.Data.DataColumn("NEPRISUSTVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEPRISUSTVO)
            Me.columnOSTALI = New Global.System.Data.DataColumn("OSTALI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSTALI)
            Me.columnSATI = New Global.System.Data.DataColumn("SATI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATI)
            Me.columnRADNIK = New Global.System.Data.DataColumn("RADNIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNIK)
            Me.columnN11 = New Global.System.Data.DataColumn("N11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN11)
            Me.columnN12 = New Global.System.Data.DataColumn("N12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN12)
            Me.columnN13 = New Global.System.Data.DataColumn("N13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN13)
            Me.columnN14 = New Global.System.Data.DataColumn("N14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN14)
            Me.columnN15 = New Global.System.Data.DataColumn("N15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN15)
            Me.columnN16 = New Global.System.Data.DataColumn("N16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN16)
            Me.columnN17 = New Global.System.Data.DataColumn("N17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN17)
            Me.columnN18 = New Global.System.Data.DataColumn("N18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN18)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDTEvidencijaNovaRow() As DTEvidencijaNovaRow
            Return CType(Me.NewRow,DTEvidencijaNovaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTEvidencijaNovaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTEvidencijaNovaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTEvidencijaNovaRowChangedEvent) Is Nothing) Then
                RaiseEvent DTEvidencijaNovaRowChanged(Me, New DTEvidencijaNovaRowChangeEvent(CType(e.Row,DTEvidencijaNovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTEvidencijaNovaRowChangingEvent) Is Nothing) Then
                RaiseEvent DTEvidencijaNovaRowChanging(Me, New DTEvidencijaNovaRowChangeEvent(CType(e.Row,DTEvidencijaNovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTEvidencijaNovaRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTEvidencijaNovaRowDeleted(Me, New DTEvidencijaNovaRowChangeEvent(CType(e.Row,DTEvidencijaNovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTEvidencijaNovaRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTEvidencijaNovaRowDeleting(Me, New DTEvidencijaNovaRowChangeEvent(CType(e.Row,DTEvidencijaNovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDTEvidencijaNovaRow(ByVal row As DTEvidencijaNovaRow)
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
            attribute2.FixedValue = "DTEvidencijaNovaDataTable"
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
    Partial Public Class DTObrazacPP812DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTObrazacPP812Row)
        
        
        
        
        
        
        
        
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTObrazacPP812"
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
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JMBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMBG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM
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
        Public ReadOnly Property NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOPRINOSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOPRINOSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTObrazacPP812Row
            Get
                Return CType(Me.Rows(index),DTObrazacPP812Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTObrazacPP812RowChanging As DTObrazacPP812RowChangeEventHandler
        
    End Class
    
End Class
