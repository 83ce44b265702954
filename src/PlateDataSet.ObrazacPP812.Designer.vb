Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTObrazacPP812DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTObrazacPP812Row)
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnJMBG As Global.System.Data.DataColumn
        
        Private columnIME As Global.System.Data.DataColumn
        
        Private columnDATUM As Global.System.Data.DataColumn
        
        Private columnUGOVOR As Global.System.Data.DataColumn
        
        Private columnNETO As Global.System.Data.DataColumn
        
        Private columnDOPRINOSI As Global.System.Data.DataColumn
        
        Private columnBRUTO As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTObrazacPP812RowChanged As DTObrazacPP812RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTObrazacPP812RowDeleting As DTObrazacPP812RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTObrazacPP812RowDeleted As DTObrazacPP812RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDTObrazacPP812Row(ByVal row As DTObrazacPP812Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDTObrazacPP812Row(ByVal RBR As Short, ByVal JMBG As String, ByVal IME As String, ByVal DATUM As Date, ByVal UGOVOR As String, ByVal NETO As Decimal, ByVal DOPRINOSI As Decimal, ByVal BRUTO As Decimal, ByVal GRUPA As String) As DTObrazacPP812Row
            Dim rowDTObrazacPP812Row As DTObrazacPP812Row = CType(Me.NewRow,DTObrazacPP812Row)
            Dim columnValuesArray() As Object = New Object() {RBR, JMBG, IME, DATUM, UGOVOR, NETO, DOPRINOSI, BRUTO, GRUPA}
            rowDTObrazacPP812Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTObrazacPP812Row)
            Return rowDTObrazacPP812Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTObrazacPP812DataTable = CType(MyBase.Clone,DTObrazacPP812DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTObrazacPP812DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnJMBG = MyBase.Columns("JMBG")
            Me.columnIME = MyBase.Columns("IME")
            Me.columnDATUM = MyBase.Columns("DATUM")
            Me.columnUGOVOR = MyBase.Columns("UGOVOR")
            Me.columnNETO = MyBase.Columns("NETO")
            Me.columnDOPRINOSI = MyBase.Columns("DOPRINOSI")
            Me.columnBRUTO = MyBase.Columns("BRUTO")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnJMBG = New Global.System.Data.DataColumn("JMBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJMBG)
            Me.columnIME = New Global.System.Data.DataColumn("IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnUGOVOR = New Global.System.Data.DataColumn("UGOVOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGOVOR)
            Me.columnNETO = New Global.System.Data.DataColumn("NETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETO)
            Me.columnDOPRINOSI = New Global.System.Data.DataColumn("DOPRINOSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOPRINOSI)
            Me.columnBRUTO = New Global.System.Data.DataColumn("BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTO)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDTObrazacPP812Row() As DTObrazacPP812Row
            Return CType(Me.NewRow,DTObrazacPP812Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTObrazacPP812Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTObrazacPP812Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTObrazacPP812RowChangedEvent) Is Nothing) Then
                RaiseEvent DTObrazacPP812RowChanged(Me, New DTObrazacPP812RowChangeEvent(CType(e.Row,DTObrazacPP812Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTObrazacPP812RowChangingEvent) Is Nothing) Then
                RaiseEvent DTObrazacPP812RowChanging(Me, New DTObrazacPP812RowChangeEvent(CType(e.Row,DTObrazacPP812Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTObrazacPP812RowDeletedEvent) Is Nothing) Then
                RaiseEvent DTObrazacPP812RowDeleted(Me, New DTObrazacPP812RowChangeEvent(CType(e.Row,DTObrazacPP812Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTObrazacPP812RowDeletingEvent) Is Nothing) Then
                RaiseEvent DTObrazacPP812RowDeleting(Me, New DTObrazacPP812RowChangeEvent(CType(e.Row,DTObrazacPP812Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDTObrazacPP812Row(ByVal row As DTObrazacPP812Row)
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
            attribute2.FixedValue = "DTObrazacPP812DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpecifikacijaFBiHRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecifikacijaFBiH As SpecifikacijaFBiHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecifikacijaFBiH = CType(Me.Table,SpecifikacijaFBiHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PLZ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PLZ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLZ_ID' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PLZ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIOF_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIOF_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIOF_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIOF_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZDRF_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDRF_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRF_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDRF_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NEZF_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.NEZF_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEZF_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.NEZF_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIOR_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIOR_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIOR_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIOR_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZDRR_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDRR_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRR_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDRR_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NEZR_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.NEZR_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEZR_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.NEZR_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZ_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.POREZ_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.POREZ_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIOF_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIOF_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIOF_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIOF_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZDRF_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDRF_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRF_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDRF_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NEZF_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.NEZF_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEZF_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.NEZF_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZN_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.POREZN_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZN_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.POREZN_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZV_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.POREZV_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZV_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.POREZV_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIOR_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIOR_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIOR_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIOR_IZNOSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
