Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrijenosniceDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrijenosniceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRMS_ID = New Global.System.Data.DataColumn("RMS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ID)
            Me.columnRMS_OTACID = New Global.System.Data.DataColumn("RMS_OTACID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_OTACID)
            Me.columnRMZ_ID = New Global.System.Data.DataColumn("RMZ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ID)
            Me.columnRMZ_OTAC_ID = New Global.System.Data.DataColumn("RMZ_OTAC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_OTAC_ID)
            Me.columnSaSkladID = New Global.System.Data.DataColumn("SaSkladID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladID)
            Me.columnNaSkladID = New Global.System.Data.DataColumn("NaSkladID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladID)
            Me.columnSaSkladNaziv = New Global.System.Data.DataColumn("SaSkladNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladNaziv)
            Me.columnSaSkladGrad = New Global.System.Data.DataColumn("SaSkladGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladGrad)
            Me.columnSaSkladZIP = New Global.System.Data.DataColumn("SaSkladZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladZIP)
            Me.columnSaSkladAdresa = New Global.System.Data.DataColumn("SaSkladAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladAdresa)
            Me.columnSaSkladTel = New Global.System.Data.DataColumn("SaSkladTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladTel)
            Me.columnSaSkladJIB = New Global.System.Data.DataColumn("SaSkladJIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladJIB)
            Me.columnSaSkladVS = New Global.System.Data.DataColumn("SaSkladVS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladVS)
            Me.columnNaSkladNaziv = New Global.System.Data.DataColumn("NaSkladNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladNaziv)
            Me.columnNaSkladGrad = New Global.System.Data.DataColumn("NaSkladGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladGrad)
            Me.columnNaSkladZIP = New Global.System.Data.DataColumn("NaSkladZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladZIP)
            Me.columnNaSkladAdresa = New Global.System.Data.DataColumn("NaSkladAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladAdresa)
            Me.columnNaSkladTel = New Global.System.Data.DataColumn("NaSkladTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladTel)
            Me.columnNaSkladJIB = New Global.System.Data.DataColumn("NaSkladJIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladJIB)
            Me.columnNaSkladVS = New Global.System.Data.DataColumn("NaSkladVS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladVS)
            Me.columnRMZ_DOK = New Global.System.Data.DataColumn("RMZ_DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DOK)
            Me.columnRMZ_DATDOK = New Global.System.Data.DataColumn("RMZ_DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOK)
            Me.columnRMZ_VD = New Global.System.Data.DataColumn("RMZ_VD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_VD)
            Me.columnRMZ_PodVD = New Global.System.Data.DataColumn("RMZ_PodVD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PodVD)
            Me.columnRMZ_NAPOMENA = New Global.System.Data.DataColumn("RMZ_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_NAPOMENA)
            Me.columnRMZ_ISPORUKA_STATUS = New Global.System.Data.DataColumn("RMZ_ISPORUKA_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_STATUS)
            Me.columnRMS_SIFRA = New Global.System.Data.DataColumn("RMS_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SIFRA)
            Me.columnRMS_ULAZ = New Global.System.Data.DataColumn("RMS_ULAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZ)
            Me.columnRMS_IZLAZ = New Global.System.Data.DataColumn("RMS_IZLAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZ)
            Me.columnRMS_FC = New Global.System.Data.DataColumn("RMS_FC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_FC)
            Me.columnRMS_ZAVISNI_NIV = New Global.System.Data.DataColumn("RMS_ZAVISNI_NIV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ZAVISNI_NIV)
            Me.columnSaSkladNC = New Global.System.Data.DataColumn("SaSkladNC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladNC)
            Me.columnSaSkladMarza = New Global.System.Data.DataColumn("SaSkladMarza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladMarza)
            Me.columnSaSkladVPC = New Global.System.Data.DataColumn("SaSkladVPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladVPC)
            Me.columnSaSkladMPC = New Global.System.Data.DataColumn("SaSkladMPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladMPC)
            Me.columnSaSkladPorez = New Global.System.Data.DataColumn("SaSkladPorez", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladPorez)
            Me.columnNaSkladNC = New Global.System.Data.DataColumn("NaSkladNC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladNC)
            Me.columnNaSkladMarza = New Global.System.Data.DataColumn("NaSkladMarza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladMarza)
            Me.columnNaSkladVPC = New Global.System.Data.DataColumn("NaSkladVPC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladVPC)
            Me.columnNaSkladPorez = New Global.System.Data.DataColumn("NaSkladPorez", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladPorez)
            Me.columnNaSkladMPC = New Global.System.Data.DataColumn("NaSkladMPC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladMPC)
            Me.columnRMS_TARIFA = New Global.System.Data.DataColumn("RMS_TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_TARIFA)
            Me.columnRMS_POREZPOS = New Global.System.Data.DataColumn("RMS_POREZPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POREZPOS)
            Me.columnRMS_ULAZNV = New Global.System.Data.DataColumn("RMS_ULAZNV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZNV)
            Me.columnRMS_ULAZMARZAV = New Global.System.Data.DataColumn("RMS_ULAZMARZAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZMARZAV)
            Me.columnRMS_ULAZVPV = New Global.System.Data.DataColumn("RMS_ULAZVPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZVPV)
            Me.columnRMS_ULAZPOREZV = New Global.System.Data.DataColumn("RMS_ULAZPOREZV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZPOREZV)
            Me.columnRMS_ULAZMPV = New Global.System.Data.DataColumn("RMS_ULAZMPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZMPV)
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
            Me.columnSaSkladNazivPravi = New Global.System.Data.DataColumn("SaSkladNazivPravi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladNazivPravi)
            Me.columnNaSkladNazivPravi = New Global.System.Data.DataColumn("NaSkladNazivPravi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladNazivPravi)
            Me.columnART_NAZIV = New Global.System.Data.DataColumn("ART_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_NAZIV)
            Me.columnART_JM = New Global.System.Data.DataColumn("ART_JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_JM)
            Me.columnART_GRUPA = New Global.System.Data.DataColumn("ART_GRUPA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_GRUPA)
            Me.columnNaSkladNC1 = New Global.System.Data.DataColumn("NaSkladNC1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladNC1)
            Me.columnART_KATBR = New Global.System.Data.DataColumn("ART_KATBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KATBR)
            Me.columnRMS_UNESENIBARKOD = New Global.System.Data.DataColumn("RMS_UNESENIBARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_UNESENIBARKOD)
            Me.columnRMS_ROK = New Global.System.Data.DataColumn("RMS_ROK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ROK)
            Me.columnSaSkladMarzaPosto = New Global.System.Data.DataColumn("SaSkladMarzaPosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladMarzaPosto)
            Me.columnNaSkladMarzaPosto = New Global.System.Data.DataColumn("NaSkladMarzaPosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaSkladMarzaPosto)
            Me.columnMASANETO = New Global.System.Data.DataColumn("MASANETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASANETO)
            Me.columnMASABRUTO = New Global.System.Data.DataColumn("MASABRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASABRUTO)
            Me.columnRMS_ID.AutoIncrement = true
            Me.columnRMS_ID.AutoIncrementSeed = -1
            Me.columnRMS_ID.AutoIncrementStep = -1
            Me.columnRMS_ID.AllowDBNull = false
            Me.columnRMS_ID.ReadOnly = true
            Me.columnRMS_OTACID.AllowDBNull = false
            Me.columnRMZ_ID.AutoIncrement = true
            Me.columnRMZ_ID.AutoIncrementSeed = -1
            Me.columnRMZ_ID.AutoIncrementStep = -1
            Me.columnRMZ_ID.AllowDBNull = false
            Me.columnRMZ_ID.ReadOnly = true
            Me.columnRMZ_OTAC_ID.AllowDBNull = false
            Me.columnSaSkladID.AllowDBNull = false
            Me.columnNaSkladID.ReadOnly = true
            Me.columnSaSkladNaziv.MaxLength = 250
            Me.columnSaSkladGrad.MaxLength = 40
            Me.columnSaSkladZIP.MaxLength = 20
            Me.columnSaSkladAdresa.MaxLength = 50
            Me.columnSaSkladTel.MaxLength = 20
            Me.columnSaSkladJIB.MaxLength = 13
            Me.columnSaSkladVS.AllowDBNull = false
            Me.columnNaSkladNaziv.ReadOnly = true
            Me.columnNaSkladNaziv.MaxLength = 1
            Me.columnNaSkladGrad.ReadOnly = true
            Me.columnNaSkladGrad.MaxLength = 1
            Me.columnNaSkladZIP.ReadOnly = true
            Me.columnNaSkladZIP.MaxLength = 1
            Me.columnNaSkladAdresa.ReadOnly = true
            Me.columnNaSkladAdresa.MaxLength = 1
            Me.columnNaSkladTel.ReadOnly = true
            Me.columnNaSkladTel.MaxLength = 1
            Me.columnNaSkladJIB.ReadOnly = true
            Me.columnNaSkladJIB.MaxLength = 1
            Me.columnNaSkladVS.ReadOnly = true
            Me.columnRMZ_DOK.AllowDBNull = false
            Me.columnRMZ_DOK.MaxLength = 20
            Me.columnRMZ_DATDOK.AllowDBNull = false
            Me.columnRMZ_VD.AllowDBNull = false
            Me.columnRMZ_PodVD.MaxLength = 24
            Me.columnRMZ_NAPOMENA.MaxLength = 1000
            Me.columnRMZ_ISPORUKA_STATUS.AllowDBNull = false
            Me.columnRMS_SIFRA.MaxLength = 13
            Me.columnRMS_ULAZ.AllowDBNull = false
            Me.columnRMS_IZLAZ.AllowDBNull = false
            Me.columnRMS_FC.AllowDBNull = false
            Me.columnRMS_ZAVISNI_NIV.AllowDBNull = false
            Me.columnSaSkladNC.AllowDBNull = false
            Me.columnSaSkladMarza.AllowDBNull = false
            Me.columnSaSkladVPC.AllowDBNull = false
            Me.columnSaSkladMPC.AllowDBNull = false
            Me.columnSaSkladPorez.AllowDBNull = false
            Me.columnNaSkladNC.ReadOnly = true
            Me.columnNaSkladMarza.ReadOnly = true
            Me.columnNaSkladVPC.ReadOnly = true
            Me.columnNaSkladPorez.ReadOnly = true
            Me.columnNaSkladMPC.ReadOnly = true
            Me.columnRMS_TARIFA.MaxLength = 2
            Me.columnRMS_POREZPOS.AllowDBNull = false
            Me.columnRMS_ULAZNV.AllowDBNull = false
            Me.columnRMS_ULAZMARZAV.AllowDBNull = false
            Me.columnRMS_ULAZVPV.AllowDBNull = false
            Me.columnRMS_ULAZPOREZV.AllowDBNull = false
            Me.columnRMS_ULAZMPV.AllowDBNull = false
            Me.columnRMS_IZLAZNV.AllowDBNull = false
            Me.columnRMS_IZLAZMARZAV.AllowDBNull = false
            Me.columnRMS_IZLAZVPV.AllowDBNull = false
            Me.columnRMS_IZLAZPOREZV.AllowDBNull = false
            Me.columnRMS_IZLAZMPV.AllowDBNull = false
            Me.columnSaSkladNazivPravi.AllowDBNull = false
            Me.columnSaSkladNazivPravi.MaxLength = 50
            Me.columnNaSkladNazivPravi.ReadOnly = true
            Me.columnNaSkladNazivPravi.MaxLength = 1
            Me.columnART_NAZIV.MaxLength = 100
            Me.columnART_JM.MaxLength = 8
            Me.columnART_GRUPA.AllowDBNull = false
            Me.columnNaSkladNC1.ReadOnly = true
            Me.columnNaSkladNC1.Caption = "NaSkladNC"
            Me.columnART_KATBR.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPrijenosniceRow() As PrijenosniceRow
            Return CType(Me.NewRow,PrijenosniceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrijenosniceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrijenosniceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrijenosniceRowChangedEvent) Is Nothing) Then
                RaiseEvent PrijenosniceRowChanged(Me, New PrijenosniceRowChangeEvent(CType(e.Row,PrijenosniceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrijenosniceRowChangingEvent) Is Nothing) Then
                RaiseEvent PrijenosniceRowChanging(Me, New PrijenosniceRowChangeEvent(CType(e.Row,PrijenosniceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrijenosniceRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrijenosniceRowDeleted(Me, New PrijenosniceRowChangeEvent(CType(e.Row,PrijenosniceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrijenosniceRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrijenosniceRowDeleting(Me, New PrijenosniceRowChangeEvent(CType(e.Row,PrijenosniceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePrijenosniceRow(ByVal row As PrijenosniceRow)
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
            attribute2.FixedValue = "PrijenosniceDataTable"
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
    Partial Public Class RazduzniListDataTable
        Inherits Global.System.Data.TypedTableBase(Of RazduzniListRow)
        
        Private columnC_NAZIVTARIFE As Global.System.Data.DataColumn
        
        Private columnC_TARIFA As Global.System.Data.DataColumn
        
        Private columnC_NAIMENOVANJE As Global.System.Data.DataColumn
        
        Private columnR_EX As Global.System.Data.DataColumn
        
        Private columnD_JM As Global.System.Data.DataColumn
        
        Private columnD_ULAZ As Global.System.Data.DataColumn
        
        Private columnD_CIJENA As Global.System.Data.DataColumn
        
        Private columnD_IZLAZ As Global.System.Data.DataColumn
        
        Private columnR_NAZIV As Global.System.Data.DataColumn
        
        Private columnD_VRIJEDNOST As Global.System.Data.DataColumn
        
        Private columnK_RMZ_DOK As Global.System.Data.DataColumn
        
        Private columnK_RMZ_DATDOK As Global.System.Data.DataColumn
        
        Private columnK_RMZ_PRIMALAC As Global.System.Data.DataColumn
        
        Private columnK_RMZ_DOKPRATECI As Global.System.Data.DataColumn
        
        Private columnK_RMZ_DATDOKPRATECI As Global.System.Data.DataColumn
        
        Private columnF_RMZ_PARTNER As Global.System.Data.DataColumn
        
        Private columnUG_BROJUGOVORA As Global.System.Data.DataColumn
        
        Private columnUG_DATUMUGOVORA As Global.System.Data.DataColumn
        
        Private columnUG_NAPOMENA As Global.System.Data.DataColumn
        
        Private columnUG_NASLOV As Global.System.Data.DataColumn
        
        Private columnUG_TOTALVRIJEDNOST As Global.System.Data.DataColumn
        
        Private columnR_EXGRUPA As Global.System.Data.DataColumn
        
        Private columnC_NAIMENOVANJEINT As Global.System.Data.DataColumn
        
        Private columnUG_ZAVRSETKA As Global.System.Data.DataColumn
        
        Private columnP_SAMOUCD As Global.System.Data.DataColumn
        
        Private columnP_SAMORBR As Global.System.Data.DataColumn
        
        Private columnP_SAMOKOL As Global.System.Data.DataColumn
        
        Private columnP_SAMOUCD2 As Global.System.Data.DataColumn
        
        Private columnP_SAMORBR2 As Global.System.Data.DataColumn
        
        Private columnP_SAMOKOL2 As Global.System.Data.DataColumn
        
        Private columnP_SAMOUCD3 As Global.System.Data.DataColumn
        
        Private columnP_SAMORBR3 As Global.System.Data.DataColumn
        
        Private columnP_SAMOKOL3 As Global.System.Data.DataColumn
        
        Private columnP_SAMOUCD4 As Global.System.Data.DataColumn
        
        Private columnP_SAMORBR4 As Global.System.Data.DataColumn
        
        Private columnP_SAMOKOL4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RazduzniList"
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
        Public ReadOnly Property C_NAZIVTARIFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NAZIVTARIFE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C_TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TARIFA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C_NAIMENOVANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NAIMENOVANJE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RazduzniListRowChanging As RazduzniListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RazduzniListRowChanged As RazduzniListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RazduzniListRowDeleting As RazduzniListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RazduzniListRowDeleted As RazduzniListRowChangeEventHandler
        
    End Class
    
End Class
