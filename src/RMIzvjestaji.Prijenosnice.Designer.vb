Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrijenosniceDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrijenosniceRow)
        
        Private columnRMS_ID As Global.System.Data.DataColumn
        
        Private columnRMS_OTACID As Global.System.Data.DataColumn
        
        Private columnRMZ_ID As Global.System.Data.DataColumn
        
        Private columnRMZ_OTAC_ID As Global.System.Data.DataColumn
        
        Private columnSaSkladID As Global.System.Data.DataColumn
        
        Private columnNaSkladID As Global.System.Data.DataColumn
        
        Private columnSaSkladNaziv As Global.System.Data.DataColumn
        
        Private columnSaSkladGrad As Global.System.Data.DataColumn
        
        Private columnSaSkladZIP As Global.System.Data.DataColumn
        
        Private columnSaSkladAdresa As Global.System.Data.DataColumn
        
        Private columnSaSkladTel As Global.System.Data.DataColumn
        
        Private columnSaSkladJIB As Global.System.Data.DataColumn
        
        Private columnSaSkladVS As Global.System.Data.DataColumn
        
        Private columnNaSkladNaziv As Global.System.Data.DataColumn
        
        Private columnNaSkladGrad As Global.System.Data.DataColumn
        
        Private columnNaSkladZIP As Global.System.Data.DataColumn
        
        Private columnNaSkladAdresa As Global.System.Data.DataColumn
        
        Private columnNaSkladTel As Global.System.Data.DataColumn
        
        Private columnNaSkladJIB As Global.System.Data.DataColumn
        
        Private columnNaSkladVS As Global.System.Data.DataColumn
        
        Private columnRMZ_DOK As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOK As Global.System.Data.DataColumn
        
        Private columnRMZ_VD As Global.System.Data.DataColumn
        
        Private columnRMZ_PodVD As Global.System.Data.DataColumn
        
        Private columnRMZ_NAPOMENA As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_STATUS As Global.System.Data.DataColumn
        
        Private columnRMS_SIFRA As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZ As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZ As Global.System.Data.DataColumn
        
        Private columnRMS_FC As Global.System.Data.DataColumn
        
        Private columnRMS_ZAVISNI_NIV As Global.System.Data.DataColumn
        
        Private columnSaSkladNC As Global.System.Data.DataColumn
        
        Private columnSaSkladMarza As Global.System.Data.DataColumn
        
        Private columnSaSkladVPC As Global.System.Data.DataColumn
        
        Private columnSaSkladMPC As Global.System.Data.DataColumn
        
        Private columnSaSkladPorez As Global.System.Data.DataColumn
        
        Private columnNaSkladNC As Global.System.Data.DataColumn
        
        Private columnNaSkladMarza As Global.System.Data.DataColumn
        
        Private columnNaSkladVPC As Global.System.Data.DataColumn
        
        Private columnNaSkladPorez As Global.System.Data.DataColumn
        
        Private columnNaSkladMPC As Global.System.Data.DataColumn
        
        Private columnRMS_TARIFA As Global.System.Data.DataColumn
        
        Private columnRMS_POREZPOS As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZNV As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZMARZAV As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZVPV As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZPOREZV As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZMPV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZNV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZMARZAV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZVPV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZPOREZV As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZMPV As Global.System.Data.DataColumn
        
        Private columnSaSkladNazivPravi As Global.System.Data.DataColumn
        
        Private columnNaSkladNazivPravi As Global.System.Data.DataColumn
        
        Private columnART_NAZIV As Global.System.Data.DataColumn
        
        Private columnART_JM As Global.System.Data.DataColumn
        
        Private columnART_GRUPA As Global.System.Data.DataColumn
        
        Private columnNaSkladNC1 As Global.System.Data.DataColumn
        
        Private columnART_KATBR As Global.System.Data.DataColumn
        
        Private columnRMS_UNESENIBARKOD As Global.System.Data.DataColumn
        
        Private columnRMS_ROK As Global.System.Data.DataColumn
        
        Private columnSaSkladMarzaPosto As Global.System.Data.DataColumn
        
        Private columnNaSkladMarzaPosto As Global.System.Data.DataColumn
        
        Private columnMASANETO As Global.System.Data.DataColumn
        
        Private columnMASABRUTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NaSkladNazivPraviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladNazivPravi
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
        Public ReadOnly Property ART_GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GRUPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NaSkladNC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladNC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ART_KATBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KATBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_UNESENIBARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_UNESENIBARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RMS_ROKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ROK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaSkladMarzaPostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladMarzaPosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NaSkladMarzaPostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladMarzaPosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MASANETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASANETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MASABRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASABRUTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrijenosniceRow
            Get
                Return CType(Me.Rows(index),PrijenosniceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrijenosniceRowChanging As PrijenosniceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrijenosniceRowChanged As PrijenosniceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrijenosniceRowDeleting As PrijenosniceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrijenosniceRowDeleted As PrijenosniceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPrijenosniceRow(ByVal row As PrijenosniceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPrijenosniceRow( _
                    ByVal RMS_OTACID As Integer,  _
                    ByVal RMZ_OTAC_ID As Integer,  _
                    ByVal SaSkladID As Short,  _
                    ByVal NaSkladID As Integer,  _
                    ByVal SaSkladNaziv As String,  _
                    ByVal SaSkladGrad As String,  _
                    ByVal SaSkladZIP As String,  _
                    ByVal SaSkladAdresa As String,  _
                    ByVal SaSkladTel As String,  _
                    ByVal SaSkladJIB As String,  _
                    ByVal SaSkladVS As Byte,  _
                    ByVal NaSkladNaziv As String,  _
                    ByVal NaSkladGrad As String,  _
                    ByVal NaSkladZIP As String,  _
                    ByVal NaSkladAdresa As String,  _
                    ByVal NaSkladTel As String,  _
                    ByVal NaSkladJIB As String,  _
                    ByVal NaSkladVS As Integer,  _
                    ByVal RMZ_DOK As String,  _
                    ByVal RMZ_DATDOK As Date,  _
                    ByVal RMZ_VD As Short,  _
                    ByVal RMZ_PodVD As String,  _
                    ByVal RMZ_NAPOMENA As String,  _
                    ByVal RMZ_ISPORUKA_STATUS As Short,  _
                    ByVal RMS_SIFRA As String,  _
                    ByVal RMS_ULAZ As Decimal,  _
                    ByVal RMS_IZLAZ As Decimal,  _
                    ByVal RMS_FC As Decimal,  _
                    ByVal RMS_ZAVISNI_NIV As Decimal,  _
                    ByVal SaSkladNC As Decimal,  _
                    ByVal SaSkladMarza As Decimal,  _
                    ByVal SaSkladVPC As Decimal,  _
                    ByVal SaSkladMPC As Decimal,  _
                    ByVal SaSkladPorez As Decimal,  _
                    ByVal NaSkladNC As Integer,  _
                    ByVal NaSkladMarza As Integer,  _
                    ByVal NaSkladVPC As Integer,  _
                    ByVal NaSkladPorez As Integer,  _
                    ByVal NaSkladMPC As Integer,  _
                    ByVal RMS_TARIFA As String,  _
                    ByVal RMS_POREZPOS As Decimal,  _
                    ByVal RMS_ULAZNV As Decimal,  _
                    ByVal RMS_ULAZMARZAV As Decimal,  _
                    ByVal RMS_ULAZVPV As Decimal,  _
                    ByVal RMS_ULAZPOREZV As Decimal,  _
                    ByVal RMS_ULAZMPV As Decimal,  _
                    ByVal RMS_IZLAZNV As Decimal,  _
                    ByVal RMS_IZLAZMARZAV As Decimal,  _
                    ByVal RMS_IZLAZVPV As Decimal,  _
                    ByVal RMS_IZLAZPOREZV As Decimal,  _
                    ByVal RMS_IZLAZMPV As Decimal,  _
                    ByVal SaSkladNazivPravi As String,  _
                    ByVal NaSkladNazivPravi As String,  _
                    ByVal ART_NAZIV As String,  _
                    ByVal ART_JM As String,  _
                    ByVal ART_GRUPA As Integer,  _
                    ByVal NaSkladNC1 As Decimal,  _
                    ByVal ART_KATBR As String,  _
                    ByVal RMS_UNESENIBARKOD As String,  _
                    ByVal RMS_ROK As String,  _
                    ByVal SaSkladMarzaPosto As Decimal,  _
                    ByVal NaSkladMarzaPosto As Decimal,  _
                    ByVal MASANETO As Decimal,  _
                    ByVal MASABRUTO As Decimal) As PrijenosniceRow
            Dim rowPrijenosniceRow As PrijenosniceRow = CType(Me.NewRow,PrijenosniceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RMS_OTACID, Nothing, RMZ_OTAC_ID, SaSkladID, NaSkladID, SaSkladNaziv, SaSkladGrad, SaSkladZIP, SaSkladAdresa, SaSkladTel, SaSkladJIB, SaSkladVS, NaSkladNaziv, NaSkladGrad, NaSkladZIP, NaSkladAdresa, NaSkladTel, NaSkladJIB, NaSkladVS, RMZ_DOK, RMZ_DATDOK, RMZ_VD, RMZ_PodVD, RMZ_NAPOMENA, RMZ_ISPORUKA_STATUS, RMS_SIFRA, RMS_ULAZ, RMS_IZLAZ, RMS_FC, RMS_ZAVISNI_NIV, SaSkladNC, SaSkladMarza, SaSkladVPC, SaSkladMPC, SaSkladPorez, NaSkladNC, NaSkladMarza, NaSkladVPC, NaSkladPorez, NaSkladMPC, RMS_TARIFA, RMS_POREZPOS, RMS_ULAZNV, RMS_ULAZMARZAV, RMS_ULAZVPV, RMS_ULAZPOREZV, RMS_ULAZMPV, RMS_IZLAZNV, RMS_IZLAZMARZAV, RMS_IZLAZVPV, RMS_IZLAZPOREZV, RMS_IZLAZMPV, SaSkladNazivPravi, NaSkladNazivPravi, ART_NAZIV, ART_JM, ART_GRUPA, NaSkladNC1, ART_KATBR, RMS_UNESENIBARKOD, RMS_ROK, SaSkladMarzaPosto, NaSkladMarzaPosto, MASANETO, MASABRUTO}
            rowPrijenosniceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrijenosniceRow)
            Return rowPrijenosniceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrijenosniceDataTable = CType(MyBase.Clone,PrijenosniceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrijenosniceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRMS_ID = MyBase.Columns("RMS_ID")
            Me.columnRMS_OTACID = MyBase.Columns("RMS_OTACID")
            Me.columnRMZ_ID = MyBase.Columns("RMZ_ID")
            Me.columnRMZ_OTAC_ID = MyBase.Columns("RMZ_OTAC_ID")
            Me.columnSaSkladID = MyBase.Columns("SaSkladID")
            Me.columnNaSkladID = MyBase.Columns("NaSkladID")
            Me.columnSaSkladNaziv = MyBase.Columns("SaSkladNaziv")
            Me.columnSaSkladGrad = MyBase.Columns("SaSkladGrad")
            Me.columnSaSkladZIP = MyBase.Columns("SaSkladZIP")
            Me.columnSaSkladAdresa = MyBase.Columns("SaSkladAdresa")
            Me.columnSaSkladTel = MyBase.Columns("SaSkladTel")
            Me.columnSaSkladJIB = MyBase.Columns("SaSkladJIB")
            Me.columnSaSkladVS = MyBase.Columns("SaSkladVS")
            Me.columnNaSkladNaziv = MyBase.Columns("NaSkladNaziv")
            Me.columnNaSkladGrad = MyBase.Columns("NaSkladGrad")
            Me.columnNaSkladZIP = MyBase.Columns("NaSkladZIP")
            Me.columnNaSkladAdresa = MyBase.Columns("NaSkladAdresa")
            Me.columnNaSkladTel = MyBase.Columns("NaSkladTel")
            Me.columnNaSkladJIB = MyBase.Columns("NaSkladJIB")
            Me.columnNaSkladVS = MyBase.Columns("NaSkladVS")
            Me.columnRMZ_DOK = MyBase.Columns("RMZ_DOK")
            Me.columnRMZ_DATDOK = MyBase.Columns("RMZ_DATDOK")
            Me.columnRMZ_VD = MyBase.Columns("RMZ_VD")
            Me.columnRMZ_PodVD = MyBase.Columns("RMZ_PodVD")
            Me.columnRMZ_NAPOMENA = MyBase.Columns("RMZ_NAPOMENA")
            Me.columnRMZ_ISPORUKA_STATUS = MyBase.Columns("RMZ_ISPORUKA_STATUS")
            Me.columnRMS_SIFRA = MyBase.Columns("RMS_SIFRA")
            Me.columnRMS_ULAZ = MyBase.Columns("RMS_ULAZ")
            Me.columnRMS_IZLAZ = MyBase.Columns("RMS_IZLAZ")
            Me.columnRMS_FC = MyBase.Columns("RMS_FC")
            Me.columnRMS_ZAVISNI_NIV = MyBase.Columns("RMS_ZAVISNI_NIV")
            Me.columnSaSkladNC = MyBase.Columns("SaSkladNC")
            Me.columnSaSkladMarza = MyBase.Columns("SaSkladMarza")
            Me.columnSaSkladVPC = MyBase.Columns("SaSkladVPC")
            Me.columnSaSkladMPC = MyBase.Columns("SaSkladMPC")
            Me.columnSaSkladPorez = MyBase.Columns("SaSkladPorez")
            Me.columnNaSkladNC = MyBase.Columns("NaSkladNC")
            Me.columnNaSkladMarza = MyBase.Columns("NaSkladMarza")
            Me.columnNaSkladVPC = MyBase.Columns("NaSkladVPC")
            Me.columnNaSkladPorez = MyBase.Columns("NaSkladPorez")
            Me.columnNaSkladMPC = MyBase.Columns("NaSkladMPC")
            Me.columnRMS_TARIFA = MyBase.Columns("RMS_TARIFA")
            Me.columnRMS_POREZPOS = MyBase.Columns("RMS_POREZPOS")
            Me.columnRMS_ULAZNV = MyBase.Columns("RMS_ULAZNV")
            Me.columnRMS_ULAZMARZAV = MyBase.Columns("RMS_ULAZMARZAV")
            Me.columnRMS_ULAZVPV = MyBase.Columns("RMS_ULAZVPV")
            Me.columnRMS_ULAZPOREZV = MyBase.Columns("RMS_ULAZPOREZV")
            Me.columnRMS_ULAZMPV = MyBase.Columns("RMS_ULAZMPV")
            Me.columnRMS_IZLAZNV = MyBase.Columns("RMS_IZLAZNV")
            Me.columnRMS_IZLAZMARZAV = MyBase.Columns("RMS_IZLAZMARZAV")
            Me.columnRMS_IZLAZVPV = MyBase.Columns("RMS_IZLAZVPV")
            Me.columnRMS_IZLAZPOREZV = MyBase.Columns("RMS_IZLAZPOREZV")
            Me.columnRMS_IZLAZMPV = MyBase.Columns("RMS_IZLAZMPV")
            Me.columnSaSkladNazivPravi = MyBase.Columns("SaSkladNazivPravi")
            Me.columnNaSkladNazivPravi = MyBase.Columns("NaSkladNazivPravi")
            Me.columnART_NAZIV = MyBase.Columns("ART_NAZIV")
            Me.columnART_JM = MyBase.Columns("ART_JM")
            Me.columnART_GRUPA = MyBase.Columns("ART_GRUPA")
            Me.columnNaSkladNC1 = MyBase.Columns("NaSkladNC1")
            Me.columnART_KATBR = MyBase.Columns("ART_KATBR")
            Me.columnRMS_UNESENIBARKOD = MyBase.Columns("RMS_UNESENIBARKOD")
            Me.columnRMS_ROK = MyBase.Columns("RMS_ROK")
            Me.columnSaSkladMarzaPosto = MyBase.Columns("SaSkladMarzaPosto")
            Me.columnNaSkladMarzaPosto = MyBase.Columns("NaSkladMarzaPosto")
            Me.columnMASANETO = MyBase.Columns("MASANETO")
            Me.columnMASABRUTO = MyBase.Columns("MASABRUTO")
        End Sub
        
    End Class
    
End Class
