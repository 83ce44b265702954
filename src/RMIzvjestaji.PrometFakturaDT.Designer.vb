Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet

    Partial Public Class PrometFakturaDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrometFakturaDTRow)

        Private columnRBR As Global.System.Data.DataColumn

        Private columnDOK As Global.System.Data.DataColumn

        Private columnDATDOK As Global.System.Data.DataColumn

        Private columnNALOG As Global.System.Data.DataColumn

        Private columnPARTNER As Global.System.Data.DataColumn

        Private columnPOPUSTV As Global.System.Data.DataColumn

        Private columnNV As Global.System.Data.DataColumn

        Private columnMV As Global.System.Data.DataColumn

        Private columnVPV As Global.System.Data.DataColumn

        Private columnPOREZV As Global.System.Data.DataColumn

        Private columnMPV As Global.System.Data.DataColumn

        Private columnDPO As Global.System.Data.DataColumn

        Private columnKASNI As Global.System.Data.DataColumn

        Private columnLIMIT As Global.System.Data.DataColumn

        Private columnMARZAPOS As Global.System.Data.DataColumn

        Private columnKASA As Global.System.Data.DataColumn

        Private columnSMJENA As Global.System.Data.DataColumn

        Private columnKORISNIK As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property DPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property KASNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKASNI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIMIT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property MARZAPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARZAPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property KASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property SMJENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMJENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property KORISNIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKORISNIK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrometFakturaDTRow
            Get
                Return CType(Me.Rows(index), PrometFakturaDTRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event PrometFakturaDTRowChanging As PrometFakturaDTRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event PrometFakturaDTRowChanged As PrometFakturaDTRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event PrometFakturaDTRowDeleting As PrometFakturaDTRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event PrometFakturaDTRowDeleted As PrometFakturaDTRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Sub AddPrometFakturaDTRow(ByVal row As PrometFakturaDTRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function AddPrometFakturaDTRow( _
                    ByVal RBR As Integer, _
                    ByVal DOK As String, _
                    ByVal DATDOK As Date, _
                    ByVal NALOG As String, _
                    ByVal PARTNER As String, _
                    ByVal POPUSTV As Decimal, _
                    ByVal NV As Decimal, _
                    ByVal MV As Decimal, _
                    ByVal VPV As Decimal, _
                    ByVal POREZV As Decimal, _
                    ByVal MPV As Decimal, _
                    ByVal DPO As Date, _
                    ByVal KASNI As Integer, _
                    ByVal LIMIT As Decimal, _
                    ByVal MARZAPOS As Decimal, _
                    ByVal KASA As Short, _
                    ByVal SMJENA As Short, _
                    ByVal KORISNIK As String) As PrometFakturaDTRow
            Dim rowPrometFakturaDTRow As PrometFakturaDTRow = CType(Me.NewRow, PrometFakturaDTRow)
            Dim columnValuesArray() As Object = New Object() {RBR, DOK, DATDOK, NALOG, PARTNER, POPUSTV, NV, MV, VPV, POREZV, MPV, DPO, KASNI, LIMIT, MARZAPOS, KASA, SMJENA, KORISNIK}
            rowPrometFakturaDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrometFakturaDTRow)
            Return rowPrometFakturaDTRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrometFakturaDTDataTable = CType(MyBase.Clone, PrometFakturaDTDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrometFakturaDTDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnDOK = MyBase.Columns("DOK")
            Me.columnDATDOK = MyBase.Columns("DATDOK")
            Me.columnNALOG = MyBase.Columns("NALOG")
            Me.columnPARTNER = MyBase.Columns("PARTNER")
            Me.columnPOPUSTV = MyBase.Columns("POPUSTV")
            Me.columnNV = MyBase.Columns("NV")
            Me.columnMV = MyBase.Columns("MV")
            Me.columnVPV = MyBase.Columns("VPV")
            Me.columnPOREZV = MyBase.Columns("POREZV")
            Me.columnMPV = MyBase.Columns("MPV")
            Me.columnDPO = MyBase.Columns("DPO")
            Me.columnKASNI = MyBase.Columns("KASNI")
            Me.columnLIMIT = MyBase.Columns("LIMIT")
            Me.columnMARZAPOS = MyBase.Columns("MARZAPOS")
            Me.columnKASA = MyBase.Columns("KASA")
            Me.columnSMJENA = MyBase.Columns("SMJENA")
            Me.columnKORISNIK = MyBase.Columns("KORISNIK")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitClass()
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnDOK = New Global.System.Data.DataColumn("DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOK)
            Me.columnDATDOK = New Global.System.Data.DataColumn("DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATDOK)
            Me.columnNALOG = New Global.System.Data.DataColumn("NALOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNALOG)
            Me.columnPARTNER = New Global.System.Data.DataColumn("PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER)
            Me.columnPOPUSTV = New Global.System.Data.DataColumn("POPUSTV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTV)
            Me.columnNV = New Global.System.Data.DataColumn("NV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNV)
            Me.columnMV = New Global.System.Data.DataColumn("MV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV)
            Me.columnVPV = New Global.System.Data.DataColumn("VPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPV)
            Me.columnPOREZV = New Global.System.Data.DataColumn("POREZV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZV)
            Me.columnMPV = New Global.System.Data.DataColumn("MPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPV)
            Me.columnDPO = New Global.System.Data.DataColumn("DPO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPO)
            Me.columnKASNI = New Global.System.Data.DataColumn("KASNI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKASNI)
            Me.columnLIMIT = New Global.System.Data.DataColumn("LIMIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT)
            Me.columnMARZAPOS = New Global.System.Data.DataColumn("MARZAPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARZAPOS)
            Me.columnKASA = New Global.System.Data.DataColumn("KASA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKASA)
            Me.columnSMJENA = New Global.System.Data.DataColumn("SMJENA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMJENA)
            Me.columnKORISNIK = New Global.System.Data.DataColumn("KORISNIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKORISNIK)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function NewPrometFakturaDTRow() As PrometFakturaDTRow
            Return CType(Me.NewRow, PrometFakturaDTRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrometFakturaDTRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrometFakturaDTRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrometFakturaDTRowChangedEvent) Is Nothing) Then
                RaiseEvent PrometFakturaDTRowChanged(Me, New PrometFakturaDTRowChangeEvent(CType(e.Row, PrometFakturaDTRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrometFakturaDTRowChangingEvent) Is Nothing) Then
                RaiseEvent PrometFakturaDTRowChanging(Me, New PrometFakturaDTRowChangeEvent(CType(e.Row, PrometFakturaDTRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrometFakturaDTRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrometFakturaDTRowDeleted(Me, New PrometFakturaDTRowChangeEvent(CType(e.Row, PrometFakturaDTRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrometFakturaDTRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrometFakturaDTRowDeleting(Me, New PrometFakturaDTRowChangeEvent(CType(e.Row, PrometFakturaDTRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub RemovePrometFakturaDTRow(ByVal row As PrometFakturaDTRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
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
            attribute2.FixedValue = "PrometFakturaDTDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
