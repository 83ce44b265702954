Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UpraviteljDataTable
        Inherits Global.System.Data.TypedTableBase(Of UpraviteljRow)
        
        Private columnRMZ_PARTNER As Global.System.Data.DataColumn
        
        Private columnRMZ_PRIMALACOPIS As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOK As Global.System.Data.DataColumn
        
        Private columnRMZ_OBRJED As Global.System.Data.DataColumn
        
        Private columnRMZ_VD As Global.System.Data.DataColumn
        
        Private columnRMZ_KONTOPAR As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_SIFRAOSIGURANJA As Global.System.Data.DataColumn
        
        Private columnRMZ_MJESEC_PUMPA As Global.System.Data.DataColumn
        
        Private columnRMZ_GODINA_PISTOLJ As Global.System.Data.DataColumn
        
        Private columnRMS_SIFRA As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZ As Global.System.Data.DataColumn
        
        Private columnRMS_NC As Global.System.Data.DataColumn
        
        Private columnRMS_MARZA As Global.System.Data.DataColumn
        
        Private columnRMS_VPC As Global.System.Data.DataColumn
        
        Private columnRMS_MPC As Global.System.Data.DataColumn
        
        Private columnRMS_TARIFA As Global.System.Data.DataColumn
        
        Private columnRMS_POREZPOS As Global.System.Data.DataColumn
        
        Private columnRMS_POREZ As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZNV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZMARZAV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZVPV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZPOREZV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZMPV As Global.System.Data.DataColumn
        
        Private columnRMS_DODATNIOPIS As Global.System.Data.DataColumn
        
        Private columnAdresa As Global.System.Data.DataColumn
        
        Private columnSifraHaustora As Global.System.Data.DataColumn
        
        Private columnKvadratura As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event UpraviteljRowDeleted As UpraviteljRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddUpraviteljRow(ByVal row As UpraviteljRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddUpraviteljRow( _
                    ByVal RMZ_PARTNER As String,  _
                    ByVal RMZ_PRIMALACOPIS As String,  _
                    ByVal RMZ_DATDOK As Date,  _
                    ByVal RMZ_OBRJED As String,  _
                    ByVal RMZ_VD As Short,  _
                    ByVal RMZ_KONTOPAR As String,  _
                    ByVal RMZ_POS_SIFRAOSIGURANJA As String,  _
                    ByVal RMZ_MJESEC_PUMPA As Short,  _
                    ByVal RMZ_GODINA_PISTOLJ As Short,  _
                    ByVal RMS_SIFRA As String,  _
                    ByVal RMS_IZLAZ As Decimal,  _
                    ByVal RMS_NC As Decimal,  _
                    ByVal RMS_MARZA As Decimal,  _
                    ByVal RMS_VPC As Decimal,  _
                    ByVal RMS_MPC As Decimal,  _
                    ByVal RMS_TARIFA As String,  _
                    ByVal RMS_POREZPOS As Decimal,  _
                    ByVal RMS_POREZ As Decimal,  _
                    ByVal RMS_IZLAZNV As Decimal,  _
                    ByVal RMS_IZLAZMARZAV As Decimal,  _
                    ByVal RMS_IZLAZVPV As Decimal,  _
                    ByVal RMS_IZLAZPOREZV As Decimal,  _
                    ByVal RMS_IZLAZMPV As Decimal,  _
                    ByVal RMS_DODATNIOPIS As String,  _
                    ByVal Adresa As String,  _
                    ByVal SifraHaustora As String,  _
                    ByVal Kvadratura As Decimal) As UpraviteljRow
            Dim rowUpraviteljRow As UpraviteljRow = CType(Me.NewRow,UpraviteljRow)
            Dim columnValuesArray() As Object = New Object() {RMZ_PARTNER, RMZ_PRIMALACOPIS, RMZ_DATDOK, RMZ_OBRJED, RMZ_VD, RMZ_KONTOPAR, RMZ_POS_SIFRAOSIGURANJA, RMZ_MJESEC_PUMPA, RMZ_GODINA_PISTOLJ, RMS_SIFRA, RMS_IZLAZ, RMS_NC, RMS_MARZA, RMS_VPC, RMS_MPC, RMS_TARIFA, RMS_POREZPOS, RMS_POREZ, RMS_IZLAZNV, RMS_IZLAZMARZAV, RMS_IZLAZVPV, RMS_IZLAZPOREZV, RMS_IZLAZMPV, RMS_DODATNIOPIS, Adresa, SifraHaustora, Kvadratura}
            rowUpraviteljRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUpraviteljRow)
            Return rowUpraviteljRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UpraviteljDataTable = CType(MyBase.Clone,UpraviteljDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UpraviteljDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRMZ_PARTNER = MyBase.Columns("RMZ_PARTNER")
            Me.columnRMZ_PRIMALACOPIS = MyBase.Columns("RMZ_PRIMALACOPIS")
            Me.columnRMZ_DATDOK = MyBase.Columns("RMZ_DATDOK")
            Me.columnRMZ_OBRJED = MyBase.Columns("RMZ_OBRJED")
            Me.columnRMZ_VD = MyBase.Columns("RMZ_VD")
            Me.columnRMZ_KONTOPAR = MyBase.Columns("RMZ_KONTOPAR")
            Me.columnRMZ_POS_SIFRAOSIGURANJA = MyBase.Columns("RMZ_POS_SIFRAOSIGURANJA")
            Me.columnRMZ_MJESEC_PUMPA = MyBase.Columns("RMZ_MJESEC_PUMPA")
            Me.columnRMZ_GODINA_PISTOLJ = MyBase.Columns("RMZ_GODINA_PISTOLJ")
            Me.columnRMS_SIFRA = MyBase.Columns("RMS_SIFRA")
            Me.columnRMS_IZLAZ = MyBase.Columns("RMS_IZLAZ")
            Me.columnRMS_NC = MyBase.Columns("RMS_NC")
            Me.columnRMS_MARZA = MyBase.Columns("RMS_MARZA")
            Me.columnRMS_VPC = MyBase.Columns("RMS_VPC")
            Me.columnRMS_MPC = MyBase.Columns("RMS_MPC")
            Me.columnRMS_TARIFA = MyBase.Columns("RMS_TARIFA")
            Me.columnRMS_POREZPOS = MyBase.Columns("RMS_POREZPOS")
            Me.columnRMS_POREZ = MyBase.Columns("RMS_POREZ")
            Me.columnRMS_IZLAZNV = MyBase.Columns("RMS_IZLAZNV")
            Me.columnRMS_IZLAZMARZAV = MyBase.Columns("RMS_IZLAZMARZAV")
            Me.columnRMS_IZLAZVPV = MyBase.Columns("RMS_IZLAZVPV")
            Me.columnRMS_IZLAZPOREZV = MyBase.Columns("RMS_IZLAZPOREZV")
            Me.columnRMS_IZLAZMPV = MyBase.Columns("RMS_IZLAZMPV")
            Me.columnRMS_DODATNIOPIS = MyBase.Columns("RMS_DODATNIOPIS")
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnSifraHaustora = MyBase.Columns("SifraHaustora")
            Me.columnKvadratura = MyBase.Columns("Kvadratura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRMZ_PARTNER = New Global.System.Data.DataColumn("RMZ_PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PARTNER)
            Me.columnRMZ_PRIMALACOPIS = New Global.System.Data.DataColumn("RMZ_PRIMALACOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PRIMALACOPIS)
            Me.columnRMZ_DATDOK = New Global.System.Data.DataColumn("RMZ_DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOK)
            Me.columnRMZ_OBRJED = New Global.System.Data.DataColumn("RMZ_OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_OBRJED)
            Me.columnRMZ_VD = New Global.System.Data.DataColumn("RMZ_VD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_VD)
            Me.columnRMZ_KONTOPAR = New Global.System.Data.DataColumn("RMZ_KONTOPAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_KONTOPAR)
            Me.columnRMZ_POS_SIFRAOSIGURANJA = New Global.System.Data.DataColumn("RMZ_POS_SIFRAOSIGURANJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_SIFRAOSIGURANJA)
            Me.columnRMZ_MJESEC_PUMPA = New Global.System.Data.DataColumn("RMZ_MJESEC_PUMPA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_MJESEC_PUMPA)
            Me.columnRMZ_GODINA_PISTOLJ = New Global.System.Data.DataColumn("RMZ_GODINA_PISTOLJ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_GODINA_PISTOLJ)
            Me.columnRMS_SIFRA = New Global.System.Data.DataColumn("RMS_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SIFRA)
            Me.columnRMS_IZLAZ = New Global.System.Data.DataColumn("RMS_IZLAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZ)
            Me.columnRMS_NC = New Global.System.Data.DataColumn("RMS_NC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_NC)
            Me.columnRMS_MARZA = New Global.System.Data.DataColumn("RMS_MARZA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_MARZA)
            Me.columnRMS_VPC = New Global.System.Data.DataColumn("RMS_VPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_VPC)
            Me.columnRMS_MPC = New Global.System.Data.DataColumn("RMS_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_MPC)
            Me.columnRMS_TARIFA = New Global.System.Data.DataColumn("RMS_TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_TARIFA)
            Me.columnRMS_POREZPOS = New Global.System.Data.DataColumn("RMS_POREZPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POREZPOS)
            Me.columnRMS_POREZ = New Global.System.Data.DataColumn("RMS_POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POREZ)
            Me.columnRMS_IZLAZNV = New Global.System.Data.DataColumn("RMS_IZLAZNV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZNV)
            Me.columnRMS_IZLAZMARZAV = New Global.System.Data.DataColumn("RMS_IZLAZMARZAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZMARZAV)
            Me.columnRMS_IZLAZVPV = New Global.System.Data.DataColumn("RMS_IZLAZVPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZVPV)
            Me.columnRMS_IZLAZPOREZV = New Global.System.Data.DataColumn("RMS_IZLAZPOREZV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZPOREZV)
            Me.columnRMS_IZLAZMPV = New Global.System.Data.DataColumn("RMS_IZLAZMPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZMPV)
            Me.columnRMS_DODATNIOPIS = New Global.System.Data.DataColumn("RMS_DODATNIOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_DODATNIOPIS)
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnSifraHaustora = New Global.System.Data.DataColumn("SifraHaustora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraHaustora)
            Me.columnKvadratura = New Global.System.Data.DataColumn("Kvadratura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKvadratura)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewUpraviteljRow() As UpraviteljRow
            Return CType(Me.NewRow,UpraviteljRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UpraviteljRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UpraviteljRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UpraviteljRowChangedEvent) Is Nothing) Then
                RaiseEvent UpraviteljRowChanged(Me, New UpraviteljRowChangeEvent(CType(e.Row,UpraviteljRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UpraviteljRowChangingEvent) Is Nothing) Then
                RaiseEvent UpraviteljRowChanging(Me, New UpraviteljRowChangeEvent(CType(e.Row,UpraviteljRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UpraviteljRowDeletedEvent) Is Nothing) Then
                RaiseEvent UpraviteljRowDeleted(Me, New UpraviteljRowChangeEvent(CType(e.Row,UpraviteljRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UpraviteljRowDeletingEvent) Is Nothing) Then
                RaiseEvent UpraviteljRowDeleting(Me, New UpraviteljRowChangeEvent(CType(e.Row,UpraviteljRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveUpraviteljRow(ByVal row As UpraviteljRow)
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
            attribute2.FixedValue = "UpraviteljDataTable"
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
    Partial Public Class RNServisaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RNServisaRow)
        
        Private columnRMZ_DOK As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOK As Global.System.Data.DataColumn
        
        Private columnRMZ_DOKPRATECI As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOKPRATECI As Global.System.Data.DataColumn
        
        Private columnRMZ_NAPOMENA As Global.System.Data.DataColumn
        
        Private columnNarucilac As Global.System.Data.DataColumn
        
        Private columnServiser As Global.System.Data.DataColumn
        
        Private columnSaSkladistaFaktura As Global.System.Data.DataColumn
        
        Private columnRMS_SIFRA As Global.System.Data.DataColumn
        
        Private columnART_NAZIV As Global.System.Data.DataColumn
        
        Private columnART_JM As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZ As Global.System.Data.DataColumn
        
        Private columnRMS_SERBR As Global.System.Data.DataColumn
        
        Private columnRMS_STATUS_Ugradjeno As Global.System.Data.DataColumn
        
        Private columnRMS_POS_PRINTORDER_UGaranciji As Global.System.Data.DataColumn
        
        Private columnGARANCIJA As Global.System.Data.DataColumn
        
        Private columnJUZER As Global.System.Data.DataColumn
        
        Private columnOZNAKA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RNServisa"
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
        Public ReadOnly Property RMZ_DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_DOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DOKPRATECI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_DATDOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOKPRATECI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMZ_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_NAPOMENA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NarucilacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNarucilac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ServiserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaSkladistaFakturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladistaFaktura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ART_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ART_JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_JM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_IZLAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_SERBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SERBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_STATUS_UgradjenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_STATUS_Ugradjeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_POS_PRINTORDER_UGarancijiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POS_PRINTORDER_UGaranciji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GARANCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGARANCIJA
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
        Public ReadOnly Property OZNAKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZNAKA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RNServisaRow
            Get
                Return CType(Me.Rows(index),RNServisaRow)
            End Get
        End Property
        
    End Class
    
End Class
