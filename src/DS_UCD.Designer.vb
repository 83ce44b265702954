Option Strict Off
Option Explicit On

Partial Public Class DS_UCD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTReversDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTReversRow)
        Private columnREZ_ID As Global.System.Data.DataColumn
        Private columnREZ_SKLADISTE As Global.System.Data.DataColumn
        Private columnSKLADISTE_OPIS As Global.System.Data.DataColumn
        Private columnREZ_DOK As Global.System.Data.DataColumn
        Private columnREZ_DATDOK As Global.System.Data.DataColumn
        Private columnREZ_OBRJED As Global.System.Data.DataColumn
        Private columnREZ_VD As Global.System.Data.DataColumn
        Private columnVD_OPIS As Global.System.Data.DataColumn
        Private columnREZ_PodVD As Global.System.Data.DataColumn
        Private columnREZ_OTAC_ID As Global.System.Data.DataColumn
        Private columnREZ_NAPOMENA As Global.System.Data.DataColumn
        Private columnREZ_NAPOMENA2 As Global.System.Data.DataColumn
        Private columnREZ_PARTNER As Global.System.Data.DataColumn
        Private columnPARTNER_OPIS As Global.System.Data.DataColumn
        Private columnREZ_PRIMALAC As Global.System.Data.DataColumn
        Private columnREZ_PRIMALACOPIS As Global.System.Data.DataColumn
        Private columnREZ_DPO As Global.System.Data.DataColumn
        Private columnREZ_DOKPRATECI As Global.System.Data.DataColumn
        Private columnREZ_DATDOKPRATECI As Global.System.Data.DataColumn
        Private columnREZ_USERID As Global.System.Data.DataColumn
        Private columnJUZER As Global.System.Data.DataColumn
        Private columnREZ_ISPORUKA_NACIN As Global.System.Data.DataColumn
        Private columnREZ_ISPORUKA_STATUS As Global.System.Data.DataColumn
        Private columnREZ_ISPORUKA_BESPLATNA As Global.System.Data.DataColumn
        Private columnREZ_ISPORUKA_BROJ As Global.System.Data.DataColumn
        Private columnREZ_OVLASTENISERVIS As Global.System.Data.DataColumn
        Private columnOVLASTENISERIVS_OPIS As Global.System.Data.DataColumn
        Private columnRES_SIFRA As Global.System.Data.DataColumn
        Private columnRES_SIFRAOPIS As Global.System.Data.DataColumn
        Private columnART_KATBR As Global.System.Data.DataColumn
        Private columnRES_KOLICINA As Global.System.Data.DataColumn
        Private columnRES_VPC As Global.System.Data.DataColumn
        Private columnRES_MPC As Global.System.Data.DataColumn
        Private columnRES_VPV As Global.System.Data.DataColumn
        Private columnRES_MPV As Global.System.Data.DataColumn
        Private columnRES_SERBR As Global.System.Data.DataColumn
        Private columnRES_GARANCIJA As Global.System.Data.DataColumn
        Private columnRES_ROK As Global.System.Data.DataColumn
        Private columnRES_DODATNIOPIS As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTReversRowDeleting As DTReversRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DTReversRowDeleted As DTReversRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDTReversRow(ByVal row As DTReversRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDTReversRow( _
                    ByVal REZ_ID As Integer,  _
                    ByVal REZ_SKLADISTE As Short,  _
                    ByVal SKLADISTE_OPIS As String,  _
                    ByVal REZ_DOK As String,  _
                    ByVal REZ_DATDOK As Date,  _
                    ByVal REZ_OBRJED As String,  _
                    ByVal REZ_VD As Short,  _
                    ByVal VD_OPIS As String,  _
                    ByVal REZ_PodVD As String,  _
                    ByVal REZ_OTAC_ID As Integer,  _
                    ByVal REZ_NAPOMENA As String,  _
                    ByVal REZ_NAPOMENA2 As String,  _
                    ByVal REZ_PARTNER As String,  _
                    ByVal PARTNER_OPIS As String,  _
                    ByVal REZ_PRIMALAC As String,  _
                    ByVal REZ_PRIMALACOPIS As String,  _
                    ByVal REZ_DPO As Date,  _
                    ByVal REZ_DOKPRATECI As String,  _
                    ByVal REZ_DATDOKPRATECI As String,  _
                    ByVal REZ_USERID As System.Guid,  _
                    ByVal JUZER As String,  _
                    ByVal REZ_ISPORUKA_NACIN As Short,  _
                    ByVal REZ_ISPORUKA_STATUS As Short,  _
                    ByVal REZ_ISPORUKA_BESPLATNA As Boolean,  _
                    ByVal REZ_ISPORUKA_BROJ As Integer,  _
                    ByVal REZ_OVLASTENISERVIS As String,  _
                    ByVal OVLASTENISERIVS_OPIS As String,  _
                    ByVal RES_SIFRA As String,  _
                    ByVal RES_SIFRAOPIS As String,  _
                    ByVal ART_KATBR As String,  _
                    ByVal RES_KOLICINA As Decimal,  _
                    ByVal RES_VPC As Decimal,  _
                    ByVal RES_MPC As Decimal,  _
                    ByVal RES_VPV As Decimal,  _
                    ByVal RES_MPV As Decimal,  _
                    ByVal RES_SERBR As String,  _
                    ByVal RES_GARANCIJA As String,  _
                    ByVal RES_ROK As String,  _
                    ByVal RES_DODATNIOPIS As String) As DTReversRow
            Dim dTReversRowNew As DTReversRow = CType(Me.NewRow,DTReversRow)
            Dim columnValuesArray() As Object = New Object() {REZ_ID, REZ_SKLADISTE, SKLADISTE_OPIS, REZ_DOK, REZ_DATDOK, REZ_OBRJED, REZ_VD, VD_OPIS, REZ_PodVD, REZ_OTAC_ID, REZ_NAPOMENA, REZ_NAPOMENA2, REZ_PARTNER, PARTNER_OPIS, REZ_PRIMALAC, REZ_PRIMALACOPIS, REZ_DPO, REZ_DOKPRATECI, REZ_DATDOKPRATECI, REZ_USERID, JUZER, REZ_ISPORUKA_NACIN, REZ_ISPORUKA_STATUS, REZ_ISPORUKA_BESPLATNA, REZ_ISPORUKA_BROJ, REZ_OVLASTENISERVIS, OVLASTENISERIVS_OPIS, RES_SIFRA, RES_SIFRAOPIS, ART_KATBR, RES_KOLICINA, RES_VPC, RES_MPC, RES_VPV, RES_MPV, RES_SERBR, RES_GARANCIJA, RES_ROK, RES_DODATNIOPIS}
            dTReversRowNew.ItemArray = columnValuesArray
            Me.Rows.Add(dTReversRowNew)
            Return dTReversRowNew
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTReversDataTable = CType(MyBase.Clone,DTReversDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTReversDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnREZ_ID = MyBase.Columns("REZ_ID")
            Me.columnREZ_SKLADISTE = MyBase.Columns("REZ_SKLADISTE")
            Me.columnSKLADISTE_OPIS = MyBase.Columns("SKLADISTE_OPIS")
            Me.columnREZ_DOK = MyBase.Columns("REZ_DOK")
            Me.columnREZ_DATDOK = MyBase.Columns("REZ_DATDOK")
            Me.columnREZ_OBRJED = MyBase.Columns("REZ_OBRJED")
            Me.columnREZ_VD = MyBase.Columns("REZ_VD")
            Me.columnVD_OPIS = MyBase.Columns("VD_OPIS")
            Me.columnREZ_PodVD = MyBase.Columns("REZ_PodVD")
            Me.columnREZ_OTAC_ID = MyBase.Columns("REZ_OTAC_ID")
            Me.columnREZ_NAPOMENA = MyBase.Columns("REZ_NAPOMENA")
            Me.columnREZ_NAPOMENA2 = MyBase.Columns("REZ_NAPOMENA2")
            Me.columnREZ_PARTNER = MyBase.Columns("REZ_PARTNER")
            Me.columnPARTNER_OPIS = MyBase.Columns("PARTNER_OPIS")
            Me.columnREZ_PRIMALAC = MyBase.Columns("REZ_PRIMALAC")
            Me.columnREZ_PRIMALACOPIS = MyBase.Columns("REZ_PRIMALACOPIS")
            Me.columnREZ_DPO = MyBase.Columns("REZ_DPO")
            Me.columnREZ_DOKPRATECI = MyBase.Columns("REZ_DOKPRATECI")
            Me.columnREZ_DATDOKPRATECI = MyBase.Columns("REZ_DATDOKPRATECI")
            Me.columnREZ_USERID = MyBase.Columns("REZ_USERID")
            Me.columnJUZER = MyBase.Columns("JUZER")
            Me.columnREZ_ISPORUKA_NACIN = MyBase.Columns("REZ_ISPORUKA_NACIN")
            Me.columnREZ_ISPORUKA_STATUS = MyBase.Columns("REZ_ISPORUKA_STATUS")
            Me.columnREZ_ISPORUKA_BESPLATNA = MyBase.Columns("REZ_ISPORUKA_BESPLATNA")
            Me.columnREZ_ISPORUKA_BROJ = MyBase.Columns("REZ_ISPORUKA_BROJ")
            Me.columnREZ_OVLASTENISERVIS = MyBase.Columns("REZ_OVLASTENISERVIS")
            Me.columnOVLASTENISERIVS_OPIS = MyBase.Columns("OVLASTENISERIVS_OPIS")
            Me.columnRES_SIFRA = MyBase.Columns("RES_SIFRA")
            Me.columnRES_SIFRAOPIS = MyBase.Columns("RES_SIFRAOPIS")
            Me.columnART_KATBR = MyBase.Columns("ART_KATBR")
            Me.columnRES_KOLICINA = MyBase.Columns("RES_KOLICINA")
            Me.columnRES_VPC = MyBase.Columns("RES_VPC")
            Me.columnRES_MPC = MyBase.Columns("RES_MPC")
            Me.columnRES_VPV = MyBase.Columns("RES_VPV")
            Me.columnRES_MPV = MyBase.Columns("RES_MPV")
            Me.columnRES_SERBR = MyBase.Columns("RES_SERBR")
            Me.columnRES_GARANCIJA = MyBase.Columns("RES_GARANCIJA")
            Me.columnRES_ROK = MyBase.Columns("RES_ROK")
            Me.columnRES_DODATNIOPIS = MyBase.Columns("RES_DODATNIOPIS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnREZ_ID = New Global.System.Data.DataColumn("REZ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_ID)
            Me.columnREZ_SKLADISTE = New Global.System.Data.DataColumn("REZ_SKLADISTE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_SKLADISTE)
            Me.columnSKLADISTE_OPIS = New Global.System.Data.DataColumn("SKLADISTE_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE_OPIS)
            Me.columnREZ_DOK = New Global.System.Data.DataColumn("REZ_DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_DOK)
            Me.columnREZ_DATDOK = New Global.System.Data.DataColumn("REZ_DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_DATDOK)
            Me.columnREZ_OBRJED = New Global.System.Data.DataColumn("REZ_OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_OBRJED)
            Me.columnREZ_VD = New Global.System.Data.DataColumn("REZ_VD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_VD)
            Me.columnVD_OPIS = New Global.System.Data.DataColumn("VD_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVD_OPIS)
            Me.columnREZ_PodVD = New Global.System.Data.DataColumn("REZ_PodVD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_PodVD)
            Me.columnREZ_OTAC_ID = New Global.System.Data.DataColumn("REZ_OTAC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_OTAC_ID)
            Me.columnREZ_NAPOMENA = New Global.System.Data.DataColumn("REZ_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_NAPOMENA)
            Me.columnREZ_NAPOMENA2 = New Global.System.Data.DataColumn("REZ_NAPOMENA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_NAPOMENA2)
            Me.columnREZ_PARTNER = New Global.System.Data.DataColumn("REZ_PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_PARTNER)
            Me.columnPARTNER_OPIS = New Global.System.Data.DataColumn("PARTNER_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_OPIS)
            Me.columnREZ_PRIMALAC = New Global.System.Data.DataColumn("REZ_PRIMALAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_PRIMALAC)
            Me.columnREZ_PRIMALACOPIS = New Global.System.Data.DataColumn("REZ_PRIMALACOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_PRIMALACOPIS)
            Me.columnREZ_DPO = New Global.System.Data.DataColumn("REZ_DPO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_DPO)
            Me.columnREZ_DOKPRATECI = New Global.System.Data.DataColumn("REZ_DOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_DOKPRATECI)
            Me.columnREZ_DATDOKPRATECI = New Global.System.Data.DataColumn("REZ_DATDOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_DATDOKPRATECI)
            Me.columnREZ_USERID = New Global.System.Data.DataColumn("REZ_USERID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_USERID)
            Me.columnJUZER = New Global.System.Data.DataColumn("JUZER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUZER)
            Me.columnREZ_ISPORUKA_NACIN = New Global.System.Data.DataColumn("REZ_ISPORUKA_NACIN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_ISPORUKA_NACIN)
            Me.columnREZ_ISPORUKA_STATUS = New Global.System.Data.DataColumn("REZ_ISPORUKA_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_ISPORUKA_STATUS)
            Me.columnREZ_ISPORUKA_BESPLATNA = New Global.System.Data.DataColumn("REZ_ISPORUKA_BESPLATNA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_ISPORUKA_BESPLATNA)
            Me.columnREZ_ISPORUKA_BROJ = New Global.System.Data.DataColumn("REZ_ISPORUKA_BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_ISPORUKA_BROJ)
            Me.columnREZ_OVLASTENISERVIS = New Global.System.Data.DataColumn("REZ_OVLASTENISERVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZ_OVLASTENISERVIS)
            Me.columnOVLASTENISERIVS_OPIS = New Global.System.Data.DataColumn("OVLASTENISERIVS_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVLASTENISERIVS_OPIS)
            Me.columnRES_SIFRA = New Global.System.Data.DataColumn("RES_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_SIFRA)
            Me.columnRES_SIFRAOPIS = New Global.System.Data.DataColumn("RES_SIFRAOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_SIFRAOPIS)
            Me.columnART_KATBR = New Global.System.Data.DataColumn("ART_KATBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KATBR)
            Me.columnRES_KOLICINA = New Global.System.Data.DataColumn("RES_KOLICINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_KOLICINA)
            Me.columnRES_VPC = New Global.System.Data.DataColumn("RES_VPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_VPC)
            Me.columnRES_MPC = New Global.System.Data.DataColumn("RES_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_MPC)
            Me.columnRES_VPV = New Global.System.Data.DataColumn("RES_VPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_VPV)
            Me.columnRES_MPV = New Global.System.Data.DataColumn("RES_MPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_MPV)
            Me.columnRES_SERBR = New Global.System.Data.DataColumn("RES_SERBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_SERBR)
            Me.columnRES_GARANCIJA = New Global.System.Data.DataColumn("RES_GARANCIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_GARANCIJA)
            Me.columnRES_ROK = New Global.System.Data.DataColumn("RES_ROK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_ROK)
            Me.columnRES_DODATNIOPIS = New Global.System.Data.DataColumn("RES_DODATNIOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_DODATNIOPIS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDTReversRow() As DTReversRow
            Return CType(Me.NewRow,DTReversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTReversRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTReversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTReversRowChangedEvent) Is Nothing) Then
                RaiseEvent DTReversRowChanged(Me, New DTReversRowChangeEvent(CType(e.Row,DTReversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTReversRowChangingEvent) Is Nothing) Then
                RaiseEvent DTReversRowChanging(Me, New DTReversRowChangeEvent(CType(e.Row,DTReversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTReversRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTReversRowDeleted(Me, New DTReversRowChangeEvent(CType(e.Row,DTReversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTReversRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTReversRowDeleting(Me, New DTReversRowChangeEvent(CType(e.Row,DTReversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDTReversRow(ByVal row As DTReversRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_UCD = New DS_UCD()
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
            attribute2.FixedValue = "DTReversDataTable"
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
    Partial Public Class DTSpedicijaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDTSpedicija As DTSpedicijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTSpedicija = CType(Me.Table,DTSpedicijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.RBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.TARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KOL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.KOLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOL' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.KOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VRIJEDNOST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTSpedicija.VRIJEDNOSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRIJEDNOST' in table 'DTSpedicija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTSpedicija.VRIJEDNOSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
