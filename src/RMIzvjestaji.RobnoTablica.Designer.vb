Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RobnoTablicaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RobnoTablicaRow)
        
        Private columnRMZ_ID As Global.System.Data.DataColumn
        
        Private columnRMZ_SKLADISTE As Global.System.Data.DataColumn
        
        Private columnRMZ_DOK As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOK As Global.System.Data.DataColumn
        
        Private columnRMZ_VN As Global.System.Data.DataColumn
        
        Private columnRMZ_NALOG As Global.System.Data.DataColumn
        
        Private columnRMZ_DATNALOG As Global.System.Data.DataColumn
        
        Private columnRMZ_OBRJED As Global.System.Data.DataColumn
        
        Private columnRMZ_VD As Global.System.Data.DataColumn
        
        Private columnRMZ_PodVD As Global.System.Data.DataColumn
        
        Private columnRMZ_OTAC_ID As Global.System.Data.DataColumn
        
        Private columnRMZ_NAPOMENA As Global.System.Data.DataColumn
        
        Private columnRMZ_PARTNER As Global.System.Data.DataColumn
        
        Private columnRMZ_KONTOPAR As Global.System.Data.DataColumn
        
        Private columnRMZ_PRIMALAC As Global.System.Data.DataColumn
        
        Private columnRMZ_PRIMALACOPIS As Global.System.Data.DataColumn
        
        Private columnRMZ_DPO As Global.System.Data.DataColumn
        
        Private columnRMZ_PDVOSNOVICA As Global.System.Data.DataColumn
        
        Private columnRMZ_STATVRIJEDNOST As Global.System.Data.DataColumn
        
        Private columnRMZ_PDVDA As Global.System.Data.DataColumn
        
        Private columnRMZ_PDVNE As Global.System.Data.DataColumn
        
        Private columnRMZ_ZAVPOSTO As Global.System.Data.DataColumn
        
        Private columnRMZ_PDVKNJIGA As Global.System.Data.DataColumn
        
        Private columnRMZ_DOKPRATECI As Global.System.Data.DataColumn
        
        Private columnRMZ_DATDOKPRATECI As Global.System.Data.DataColumn
        
        Private columnRMZ_BF As Global.System.Data.DataColumn
        
        Private columnRMZ_RF As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_KASA As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_SMJENA As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_STATUS As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_STOL As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_IZNOSSABODOVA As Global.System.Data.DataColumn
        
        Private columnRMZ_POS_SIFRAOSIGURANJA As Global.System.Data.DataColumn
        
        Private columnRMZ_MJESEC_PUMPA As Global.System.Data.DataColumn
        
        Private columnRMZ_GODINA_PISTOLJ As Global.System.Data.DataColumn
        
        Private columnRMZ_REAL_UGOVORID As Global.System.Data.DataColumn
        
        Private columnRMZ_KNJIZENO As Global.System.Data.DataColumn
        
        Private columnRMZ_FAKIZNOS As Global.System.Data.DataColumn
        
        Private columnRMZ_FAKPOPUST As Global.System.Data.DataColumn
        
        Private columnRMZ_VALUTA As Global.System.Data.DataColumn
        
        Private columnRMZ_DDC As Global.System.Data.DataColumn
        
        Private columnRMZ_USERID As Global.System.Data.DataColumn
        
        Private columnRMZ_DATUM_VRIJEME As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_NACIN As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_STATUS As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_BESPLATNA As Global.System.Data.DataColumn
        
        Private columnRMZ_ISPORUKA_BROJ As Global.System.Data.DataColumn
        
        Private columnRMS_ID As Global.System.Data.DataColumn
        
        Private columnRMS_SIFRA As Global.System.Data.DataColumn
        
        Private columnRMS_ULAZ As Global.System.Data.DataColumn
        
        Private columnRMS_IZLAZ As Global.System.Data.DataColumn
        
        Private columnRMS_UNESENIBARKOD As Global.System.Data.DataColumn
        
        Private columnRMS_FC As Global.System.Data.DataColumn
        
        Private columnRMS_ZAVISNI_NIV As Global.System.Data.DataColumn
        
        Private columnRMS_NC As Global.System.Data.DataColumn
        
        Private columnRMS_MARZA As Global.System.Data.DataColumn
        
        Private columnRMS_VPC As Global.System.Data.DataColumn
        
        Private columnRMS_MPC As Global.System.Data.DataColumn
        
        Private columnRMS_POPUSTPOS As Global.System.Data.DataColumn
        
        Private columnRMS_POPUSTV As Global.System.Data.DataColumn
        
        Private columnRMS_POPUSTRACUNICA As Global.System.Data.DataColumn
        
        Private columnRMS_POPUSTOPIS As Global.System.Data.DataColumn
        
        Private columnRMS_TARIFA As Global.System.Data.DataColumn
        
        Private columnRMS_POREZPOS As Global.System.Data.DataColumn
        
        Private columnRMS_POREZ As Global.System.Data.DataColumn
        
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
        
        Private columnRMS_SERBR As Global.System.Data.DataColumn
        
        Private columnRMS_GARANCIJA As Global.System.Data.DataColumn
        
        Private columnRMS_ROK As Global.System.Data.DataColumn
        
        Private columnRMS_DODATNIOPIS As Global.System.Data.DataColumn
        
        Private columnRMS_POS_PRINTORDER As Global.System.Data.DataColumn
        
        Private columnRMS_POS_UDIOZAVODA As Global.System.Data.DataColumn
        
        Private columnRMS_POS_DOKTOR As Global.System.Data.DataColumn
        
        Private columnRMS_STATUS As Global.System.Data.DataColumn
        
        Private columnRMS_OTACID As Global.System.Data.DataColumn
        
        Private columnRMS_USERID As Global.System.Data.DataColumn
        
        Private columnRMS_DATUM_VRIJEME As Global.System.Data.DataColumn
        
        Private columnART_NAZIV As Global.System.Data.DataColumn
        
        Private columnART_JM As Global.System.Data.DataColumn
        
        Private columnART_VRSTA As Global.System.Data.DataColumn
        
        Private columnART_KATBR As Global.System.Data.DataColumn
        
        Private columnART_MASA As Global.System.Data.DataColumn
        
        Private columnART_MASABRUTO As Global.System.Data.DataColumn
        
        Private columnART_ZAPREMINA As Global.System.Data.DataColumn
        
        Private columnART_TROSARINA As Global.System.Data.DataColumn
        
        Private columnART_PAKOVANJE As Global.System.Data.DataColumn
        
        Private columnART_POS_PLUKASE As Global.System.Data.DataColumn
        
        Private columnART_MARKA As Global.System.Data.DataColumn
        
        Private columnART_RANG As Global.System.Data.DataColumn
        
        Private columnART_BREND As Global.System.Data.DataColumn
        
        Private columnART_ORGBROJ As Global.System.Data.DataColumn
        
        Private columnART_CARINSKATARIFA As Global.System.Data.DataColumn
        
        Private columnP_JIB As Global.System.Data.DataColumn
        
        Private columnP_PIB_LK As Global.System.Data.DataColumn
        
        Private columnP_NAZIV As Global.System.Data.DataColumn
        
        Private columnP_ULICA As Global.System.Data.DataColumn
        
        Private columnP_ZIP As Global.System.Data.DataColumn
        
        Private columnP_TEL As Global.System.Data.DataColumn
        
        Private columnP_FAX As Global.System.Data.DataColumn
        
        Private columnPARTNERGRAD As Global.System.Data.DataColumn
        
        Private columnP_EMAIL As Global.System.Data.DataColumn
        
        Private columnSKL_NAZIV As Global.System.Data.DataColumn
        
        Private columnOJ_NAZIV As Global.System.Data.DataColumn
        
        Private columnRBR As Global.System.Data.DataColumn
        
        Private columnAGP_NAZIV As Global.System.Data.DataColumn
        
        Private columnVDNaziv As Global.System.Data.DataColumn
        
        Private columnAGP_KATEGORIJA As Global.System.Data.DataColumn
        
        Private columnRMZ_TKM As Global.System.Data.DataColumn
        
        Private columnART_NAZIV2 As Global.System.Data.DataColumn
        
        Private columnDRZAVA_PORJEKLA As Global.System.Data.DataColumn
        
        Private columnPR_NAZIV As Global.System.Data.DataColumn
        
        Private columnPR_ADRESA As Global.System.Data.DataColumn
        
        Private columnPR_GRAD As Global.System.Data.DataColumn
        
        Private columnPR_ZIP As Global.System.Data.DataColumn
        
        Private columnPR_TEL As Global.System.Data.DataColumn
        
        Private columnPR_FAX As Global.System.Data.DataColumn
        
        Private columnUV_NAZIV As Global.System.Data.DataColumn
        
        Private columnUV_ADRESA As Global.System.Data.DataColumn
        
        Private columnUV_GRAD As Global.System.Data.DataColumn
        
        Private columnUV_ZIP As Global.System.Data.DataColumn
        
        Private columnUV_TEL As Global.System.Data.DataColumn
        
        Private columnUV_FAX As Global.System.Data.DataColumn
        
        Private columnART_ZAMJENSKI As Global.System.Data.DataColumn
        
        Private columnJUZER As Global.System.Data.DataColumn
        
        Private columnDATUM_TRAJANJA As Global.System.Data.DataColumn
        
        Private columnUV_EMAIL As Global.System.Data.DataColumn
        
        Private columnSLIKA As Global.System.Data.DataColumn
        
        Private columnART_INSTRUKCIJE As Global.System.Data.DataColumn
        
        Private columnART_DANITRAJANJA As Global.System.Data.DataColumn
        
        Private columnUV_JIB As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RobnoTablicaRowDeleted As RobnoTablicaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRobnoTablicaRow(ByVal row As RobnoTablicaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRobnoTablicaRow( _
                    ByVal RMZ_SKLADISTE As Short,  _
                    ByVal RMZ_DOK As String,  _
                    ByVal RMZ_DATDOK As Date,  _
                    ByVal RMZ_VN As String,  _
                    ByVal RMZ_NALOG As String,  _
                    ByVal RMZ_DATNALOG As Date,  _
                    ByVal RMZ_OBRJED As String,  _
                    ByVal RMZ_VD As Short,  _
                    ByVal RMZ_PodVD As String,  _
                    ByVal RMZ_OTAC_ID As Integer,  _
                    ByVal RMZ_NAPOMENA As String,  _
                    ByVal RMZ_PARTNER As String,  _
                    ByVal RMZ_KONTOPAR As String,  _
                    ByVal RMZ_PRIMALAC As String,  _
                    ByVal RMZ_PRIMALACOPIS As String,  _
                    ByVal RMZ_DPO As Date,  _
                    ByVal RMZ_PDVOSNOVICA As Decimal,  _
                    ByVal RMZ_STATVRIJEDNOST As Decimal,  _
                    ByVal RMZ_PDVDA As Decimal,  _
                    ByVal RMZ_PDVNE As Decimal,  _
                    ByVal RMZ_ZAVPOSTO As Decimal,  _
                    ByVal RMZ_PDVKNJIGA As Short,  _
                    ByVal RMZ_DOKPRATECI As String,  _
                    ByVal RMZ_DATDOKPRATECI As Date,  _
                    ByVal RMZ_BF As String,  _
                    ByVal RMZ_RF As String,  _
                    ByVal RMZ_POS_KASA As Short,  _
                    ByVal RMZ_POS_SMJENA As Integer,  _
                    ByVal RMZ_POS_STATUS As Byte,  _
                    ByVal RMZ_POS_STOL As Short,  _
                    ByVal RMZ_POS_IZNOSSABODOVA As Decimal,  _
                    ByVal RMZ_POS_SIFRAOSIGURANJA As String,  _
                    ByVal RMZ_MJESEC_PUMPA As Short,  _
                    ByVal RMZ_GODINA_PISTOLJ As Short,  _
                    ByVal RMZ_REAL_UGOVORID As Integer,  _
                    ByVal RMZ_KNJIZENO As Boolean,  _
                    ByVal RMZ_FAKIZNOS As Decimal,  _
                    ByVal RMZ_FAKPOPUST As Decimal,  _
                    ByVal RMZ_VALUTA As String,  _
                    ByVal RMZ_DDC As String,  _
                    ByVal RMZ_USERID As Global.System.Guid,  _
                    ByVal RMZ_DATUM_VRIJEME As Date,  _
                    ByVal RMZ_ISPORUKA_NACIN As Short,  _
                    ByVal RMZ_ISPORUKA_STATUS As Short,  _
                    ByVal RMZ_ISPORUKA_BESPLATNA As Boolean,  _
                    ByVal RMZ_ISPORUKA_BROJ As Short,  _
                    ByVal RMS_SIFRA As String,  _
                    ByVal RMS_ULAZ As Decimal,  _
                    ByVal RMS_IZLAZ As Decimal,  _
                    ByVal RMS_UNESENIBARKOD As String,  _
                    ByVal RMS_FC As Decimal,  _
                    ByVal RMS_ZAVISNI_NIV As Decimal,  _
                    ByVal RMS_NC As Decimal,  _
                    ByVal RMS_MARZA As Decimal,  _
                    ByVal RMS_VPC As Decimal,  _
                    ByVal RMS_MPC As Decimal,  _
                    ByVal RMS_POPUSTPOS As Decimal,  _
                    ByVal RMS_POPUSTV As Decimal,  _
                    ByVal RMS_POPUSTRACUNICA As String,  _
                    ByVal RMS_POPUSTOPIS As String,  _
                    ByVal RMS_TARIFA As String,  _
                    ByVal RMS_POREZPOS As Decimal,  _
                    ByVal RMS_POREZ As Decimal,  _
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
                    ByVal RMS_SERBR As String,  _
                    ByVal RMS_GARANCIJA As String,  _
                    ByVal RMS_ROK As String,  _
                    ByVal RMS_DODATNIOPIS As String,  _
                    ByVal RMS_POS_PRINTORDER As Short,  _
                    ByVal RMS_POS_UDIOZAVODA As Decimal,  _
                    ByVal RMS_POS_DOKTOR As String,  _
                    ByVal RMS_STATUS As Short,  _
                    ByVal RMS_OTACID As Integer,  _
                    ByVal RMS_USERID As Global.System.Guid,  _
                    ByVal RMS_DATUM_VRIJEME As Date,  _
                    ByVal ART_NAZIV As String,  _
                    ByVal ART_JM As String,  _
                    ByVal ART_VRSTA As String,  _
                    ByVal ART_KATBR As String,  _
                    ByVal ART_MASA As Decimal,  _
                    ByVal ART_MASABRUTO As Decimal,  _
                    ByVal ART_ZAPREMINA As Decimal,  _
                    ByVal ART_TROSARINA As Decimal,  _
                    ByVal ART_PAKOVANJE As Decimal,  _
                    ByVal ART_MARKA As String,  _
                    ByVal ART_RANG As String,  _
                    ByVal ART_BREND As String,  _
                    ByVal ART_ORGBROJ As String,  _
                    ByVal ART_CARINSKATARIFA As String,  _
                    ByVal P_JIB As String,  _
                    ByVal P_PIB_LK As String,  _
                    ByVal P_NAZIV As String,  _
                    ByVal P_ULICA As String,  _
                    ByVal P_ZIP As String,  _
                    ByVal P_TEL As String,  _
                    ByVal P_FAX As String,  _
                    ByVal PARTNERGRAD As String,  _
                    ByVal P_EMAIL As String,  _
                    ByVal SKL_NAZIV As String,  _
                    ByVal OJ_NAZIV As String,  _
                    ByVal RBR As Integer,  _
                    ByVal AGP_NAZIV As String,  _
                    ByVal VDNaziv As String,  _
                    ByVal AGP_KATEGORIJA As String,  _
                    ByVal RMZ_TKM As String,  _
                    ByVal ART_NAZIV2 As String,  _
                    ByVal DRZAVA_PORJEKLA As String,  _
                    ByVal PR_NAZIV As String,  _
                    ByVal PR_ADRESA As String,  _
                    ByVal PR_GRAD As String,  _
                    ByVal PR_ZIP As String,  _
                    ByVal PR_TEL As String,  _
                    ByVal PR_FAX As String,  _
                    ByVal UV_NAZIV As String,  _
                    ByVal UV_ADRESA As String,  _
                    ByVal UV_GRAD As String,  _
                    ByVal UV_ZIP As String,  _
                    ByVal UV_TEL As String,  _
                    ByVal UV_FAX As String,  _
                    ByVal ART_ZAMJENSKI As String,  _
                    ByVal JUZER As String,  _
                    ByVal DATUM_TRAJANJA As Date,  _
                    ByVal UV_EMAIL As String,  _
                    ByVal SLIKA() As Byte,  _
                    ByVal ART_INSTRUKCIJE As String,  _
                    ByVal ART_DANITRAJANJA As Integer,  _
                    ByVal UV_JIB As String) As RobnoTablicaRow
            Dim rowRobnoTablicaRow As RobnoTablicaRow = CType(Me.NewRow,RobnoTablicaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RMZ_SKLADISTE, RMZ_DOK, RMZ_DATDOK, RMZ_VN, RMZ_NALOG, RMZ_DATNALOG, RMZ_OBRJED, RMZ_VD, RMZ_PodVD, RMZ_OTAC_ID, RMZ_NAPOMENA, RMZ_PARTNER, RMZ_KONTOPAR, RMZ_PRIMALAC, RMZ_PRIMALACOPIS, RMZ_DPO, RMZ_PDVOSNOVICA, RMZ_STATVRIJEDNOST, RMZ_PDVDA, RMZ_PDVNE, RMZ_ZAVPOSTO, RMZ_PDVKNJIGA, RMZ_DOKPRATECI, RMZ_DATDOKPRATECI, RMZ_BF, RMZ_RF, RMZ_POS_KASA, RMZ_POS_SMJENA, RMZ_POS_STATUS, RMZ_POS_STOL, RMZ_POS_IZNOSSABODOVA, RMZ_POS_SIFRAOSIGURANJA, RMZ_MJESEC_PUMPA, RMZ_GODINA_PISTOLJ, RMZ_REAL_UGOVORID, RMZ_KNJIZENO, RMZ_FAKIZNOS, RMZ_FAKPOPUST, RMZ_VALUTA, RMZ_DDC, RMZ_USERID, RMZ_DATUM_VRIJEME, RMZ_ISPORUKA_NACIN, RMZ_ISPORUKA_STATUS, RMZ_ISPORUKA_BESPLATNA, RMZ_ISPORUKA_BROJ, Nothing, RMS_SIFRA, RMS_ULAZ, RMS_IZLAZ, RMS_UNESENIBARKOD, RMS_FC, RMS_ZAVISNI_NIV, RMS_NC, RMS_MARZA, RMS_VPC, RMS_MPC, RMS_POPUSTPOS, RMS_POPUSTV, RMS_POPUSTRACUNICA, RMS_POPUSTOPIS, RMS_TARIFA, RMS_POREZPOS, RMS_POREZ, RMS_ULAZNV, RMS_ULAZMARZAV, RMS_ULAZVPV, RMS_ULAZPOREZV, RMS_ULAZMPV, RMS_IZLAZNV, RMS_IZLAZMARZAV, RMS_IZLAZVPV, RMS_IZLAZPOREZV, RMS_IZLAZMPV, RMS_SERBR, RMS_GARANCIJA, RMS_ROK, RMS_DODATNIOPIS, RMS_POS_PRINTORDER, RMS_POS_UDIOZAVODA, RMS_POS_DOKTOR, RMS_STATUS, RMS_OTACID, RMS_USERID, RMS_DATUM_VRIJEME, ART_NAZIV, ART_JM, ART_VRSTA, ART_KATBR, ART_MASA, ART_MASABRUTO, ART_ZAPREMINA, ART_TROSARINA, ART_PAKOVANJE, Nothing, ART_MARKA, ART_RANG, ART_BREND, ART_ORGBROJ, ART_CARINSKATARIFA, P_JIB, P_PIB_LK, P_NAZIV, P_ULICA, P_ZIP, P_TEL, P_FAX, PARTNERGRAD, P_EMAIL, SKL_NAZIV, OJ_NAZIV, RBR, AGP_NAZIV, VDNaziv, AGP_KATEGORIJA, RMZ_TKM, ART_NAZIV2, DRZAVA_PORJEKLA, PR_NAZIV, PR_ADRESA, PR_GRAD, PR_ZIP, PR_TEL, PR_FAX, UV_NAZIV, UV_ADRESA, UV_GRAD, UV_ZIP, UV_TEL, UV_FAX, ART_ZAMJENSKI, JUZER, DATUM_TRAJANJA, UV_EMAIL, SLIKA, ART_INSTRUKCIJE, ART_DANITRAJANJA, UV_JIB}
            rowRobnoTablicaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRobnoTablicaRow)
            Return rowRobnoTablicaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RobnoTablicaDataTable = CType(MyBase.Clone,RobnoTablicaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RobnoTablicaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRMZ_ID = MyBase.Columns("RMZ_ID")
            Me.columnRMZ_SKLADISTE = MyBase.Columns("RMZ_SKLADISTE")
            Me.columnRMZ_DOK = MyBase.Columns("RMZ_DOK")
            Me.columnRMZ_DATDOK = MyBase.Columns("RMZ_DATDOK")
            Me.columnRMZ_VN = MyBase.Columns("RMZ_VN")
            Me.columnRMZ_NALOG = MyBase.Columns("RMZ_NALOG")
            Me.columnRMZ_DATNALOG = MyBase.Columns("RMZ_DATNALOG")
            Me.columnRMZ_OBRJED = MyBase.Columns("RMZ_OBRJED")
            Me.columnRMZ_VD = MyBase.Columns("RMZ_VD")
            Me.columnRMZ_PodVD = MyBase.Columns("RMZ_PodVD")
            Me.columnRMZ_OTAC_ID = MyBase.Columns("RMZ_OTAC_ID")
            Me.columnRMZ_NAPOMENA = MyBase.Columns("RMZ_NAPOMENA")
            Me.columnRMZ_PARTNER = MyBase.Columns("RMZ_PARTNER")
            Me.columnRMZ_KONTOPAR = MyBase.Columns("RMZ_KONTOPAR")
            Me.columnRMZ_PRIMALAC = MyBase.Columns("RMZ_PRIMALAC")
            Me.columnRMZ_PRIMALACOPIS = MyBase.Columns("RMZ_PRIMALACOPIS")
            Me.columnRMZ_DPO = MyBase.Columns("RMZ_DPO")
            Me.columnRMZ_PDVOSNOVICA = MyBase.Columns("RMZ_PDVOSNOVICA")
            Me.columnRMZ_STATVRIJEDNOST = MyBase.Columns("RMZ_STATVRIJEDNOST")
            Me.columnRMZ_PDVDA = MyBase.Columns("RMZ_PDVDA")
            Me.columnRMZ_PDVNE = MyBase.Columns("RMZ_PDVNE")
            Me.columnRMZ_ZAVPOSTO = MyBase.Columns("RMZ_ZAVPOSTO")
            Me.columnRMZ_PDVKNJIGA = MyBase.Columns("RMZ_PDVKNJIGA")
            Me.columnRMZ_DOKPRATECI = MyBase.Columns("RMZ_DOKPRATECI")
            Me.columnRMZ_DATDOKPRATECI = MyBase.Columns("RMZ_DATDOKPRATECI")
            Me.columnRMZ_BF = MyBase.Columns("RMZ_BF")
            Me.columnRMZ_RF = MyBase.Columns("RMZ_RF")
            Me.columnRMZ_POS_KASA = MyBase.Columns("RMZ_POS_KASA")
            Me.columnRMZ_POS_SMJENA = MyBase.Columns("RMZ_POS_SMJENA")
            Me.columnRMZ_POS_STATUS = MyBase.Columns("RMZ_POS_STATUS")
            Me.columnRMZ_POS_STOL = MyBase.Columns("RMZ_POS_STOL")
            Me.columnRMZ_POS_IZNOSSABODOVA = MyBase.Columns("RMZ_POS_IZNOSSABODOVA")
            Me.columnRMZ_POS_SIFRAOSIGURANJA = MyBase.Columns("RMZ_POS_SIFRAOSIGURANJA")
            Me.columnRMZ_MJESEC_PUMPA = MyBase.Columns("RMZ_MJESEC_PUMPA")
            Me.columnRMZ_GODINA_PISTOLJ = MyBase.Columns("RMZ_GODINA_PISTOLJ")
            Me.columnRMZ_REAL_UGOVORID = MyBase.Columns("RMZ_REAL_UGOVORID")
            Me.columnRMZ_KNJIZENO = MyBase.Columns("RMZ_KNJIZENO")
            Me.columnRMZ_FAKIZNOS = MyBase.Columns("RMZ_FAKIZNOS")
            Me.columnRMZ_FAKPOPUST = MyBase.Columns("RMZ_FAKPOPUST")
            Me.columnRMZ_VALUTA = MyBase.Columns("RMZ_VALUTA")
            Me.columnRMZ_DDC = MyBase.Columns("RMZ_DDC")
            Me.columnRMZ_USERID = MyBase.Columns("RMZ_USERID")
            Me.columnRMZ_DATUM_VRIJEME = MyBase.Columns("RMZ_DATUM_VRIJEME")
            Me.columnRMZ_ISPORUKA_NACIN = MyBase.Columns("RMZ_ISPORUKA_NACIN")
            Me.columnRMZ_ISPORUKA_STATUS = MyBase.Columns("RMZ_ISPORUKA_STATUS")
            Me.columnRMZ_ISPORUKA_BESPLATNA = MyBase.Columns("RMZ_ISPORUKA_BESPLATNA")
            Me.columnRMZ_ISPORUKA_BROJ = MyBase.Columns("RMZ_ISPORUKA_BROJ")
            Me.columnRMS_ID = MyBase.Columns("RMS_ID")
            Me.columnRMS_SIFRA = MyBase.Columns("RMS_SIFRA")
            Me.columnRMS_ULAZ = MyBase.Columns("RMS_ULAZ")
            Me.columnRMS_IZLAZ = MyBase.Columns("RMS_IZLAZ")
            Me.columnRMS_UNESENIBARKOD = MyBase.Columns("RMS_UNESENIBARKOD")
            Me.columnRMS_FC = MyBase.Columns("RMS_FC")
            Me.columnRMS_ZAVISNI_NIV = MyBase.Columns("RMS_ZAVISNI_NIV")
            Me.columnRMS_NC = MyBase.Columns("RMS_NC")
            Me.columnRMS_MARZA = MyBase.Columns("RMS_MARZA")
            Me.columnRMS_VPC = MyBase.Columns("RMS_VPC")
            Me.columnRMS_MPC = MyBase.Columns("RMS_MPC")
            Me.columnRMS_POPUSTPOS = MyBase.Columns("RMS_POPUSTPOS")
            Me.columnRMS_POPUSTV = MyBase.Columns("RMS_POPUSTV")
            Me.columnRMS_POPUSTRACUNICA = MyBase.Columns("RMS_POPUSTRACUNICA")
            Me.columnRMS_POPUSTOPIS = MyBase.Columns("RMS_POPUSTOPIS")
            Me.columnRMS_TARIFA = MyBase.Columns("RMS_TARIFA")
            Me.columnRMS_POREZPOS = MyBase.Columns("RMS_POREZPOS")
            Me.columnRMS_POREZ = MyBase.Columns("RMS_POREZ")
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
            Me.columnRMS_SERBR = MyBase.Columns("RMS_SERBR")
            Me.columnRMS_GARANCIJA = MyBase.Columns("RMS_GARANCIJA")
            Me.columnRMS_ROK = MyBase.Columns("RMS_ROK")
            Me.columnRMS_DODATNIOPIS = MyBase.Columns("RMS_DODATNIOPIS")
            Me.columnRMS_POS_PRINTORDER = MyBase.Columns("RMS_POS_PRINTORDER")
            Me.columnRMS_POS_UDIOZAVODA = MyBase.Columns("RMS_POS_UDIOZAVODA")
            Me.columnRMS_POS_DOKTOR = MyBase.Columns("RMS_POS_DOKTOR")
            Me.columnRMS_STATUS = MyBase.Columns("RMS_STATUS")
            Me.columnRMS_OTACID = MyBase.Columns("RMS_OTACID")
            Me.columnRMS_USERID = MyBase.Columns("RMS_USERID")
            Me.columnRMS_DATUM_VRIJEME = MyBase.Columns("RMS_DATUM_VRIJEME")
            Me.columnART_NAZIV = MyBase.Columns("ART_NAZIV")
            Me.columnART_JM = MyBase.Columns("ART_JM")
            Me.columnART_VRSTA = MyBase.Columns("ART_VRSTA")
            Me.columnART_KATBR = MyBase.Columns("ART_KATBR")
            Me.columnART_MASA = MyBase.Columns("ART_MASA")
            Me.columnART_MASABRUTO = MyBase.Columns("ART_MASABRUTO")
            Me.columnART_ZAPREMINA = MyBase.Columns("ART_ZAPREMINA")
            Me.columnART_TROSARINA = MyBase.Columns("ART_TROSARINA")
            Me.columnART_PAKOVANJE = MyBase.Columns("ART_PAKOVANJE")
            Me.columnART_POS_PLUKASE = MyBase.Columns("ART_POS_PLUKASE")
            Me.columnART_MARKA = MyBase.Columns("ART_MARKA")
            Me.columnART_RANG = MyBase.Columns("ART_RANG")
            Me.columnART_BREND = MyBase.Columns("ART_BREND")
            Me.columnART_ORGBROJ = MyBase.Columns("ART_ORGBROJ")
            Me.columnART_CARINSKATARIFA = MyBase.Columns("ART_CARINSKATARIFA")
            Me.columnP_JIB = MyBase.Columns("P_JIB")
            Me.columnP_PIB_LK = MyBase.Columns("P_PIB_LK")
            Me.columnP_NAZIV = MyBase.Columns("P_NAZIV")
            Me.columnP_ULICA = MyBase.Columns("P_ULICA")
            Me.columnP_ZIP = MyBase.Columns("P_ZIP")
            Me.columnP_TEL = MyBase.Columns("P_TEL")
            Me.columnP_FAX = MyBase.Columns("P_FAX")
            Me.columnPARTNERGRAD = MyBase.Columns("PARTNERGRAD")
            Me.columnP_EMAIL = MyBase.Columns("P_EMAIL")
            Me.columnSKL_NAZIV = MyBase.Columns("SKL_NAZIV")
            Me.columnOJ_NAZIV = MyBase.Columns("OJ_NAZIV")
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnAGP_NAZIV = MyBase.Columns("AGP_NAZIV")
            Me.columnVDNaziv = MyBase.Columns("VDNaziv")
            Me.columnAGP_KATEGORIJA = MyBase.Columns("AGP_KATEGORIJA")
            Me.columnRMZ_TKM = MyBase.Columns("RMZ_TKM")
            Me.columnART_NAZIV2 = MyBase.Columns("ART_NAZIV2")
            Me.columnDRZAVA_PORJEKLA = MyBase.Columns("DRZAVA_PORJEKLA")
            Me.columnPR_NAZIV = MyBase.Columns("PR_NAZIV")
            Me.columnPR_ADRESA = MyBase.Columns("PR_ADRESA")
            Me.columnPR_GRAD = MyBase.Columns("PR_GRAD")
            Me.columnPR_ZIP = MyBase.Columns("PR_ZIP")
            Me.columnPR_TEL = MyBase.Columns("PR_TEL")
            Me.columnPR_FAX = MyBase.Columns("PR_FAX")
            Me.columnUV_NAZIV = MyBase.Columns("UV_NAZIV")
            Me.columnUV_ADRESA = MyBase.Columns("UV_ADRESA")
            Me.columnUV_GRAD = MyBase.Columns("UV_GRAD")
            Me.columnUV_ZIP = MyBase.Columns("UV_ZIP")
            Me.columnUV_TEL = MyBase.Columns("UV_TEL")
            Me.columnUV_FAX = MyBase.Columns("UV_FAX")
            Me.columnART_ZAMJENSKI = MyBase.Columns("ART_ZAMJENSKI")
            Me.columnJUZER = MyBase.Columns("JUZER")
            Me.columnDATUM_TRAJANJA = MyBase.Columns("DATUM_TRAJANJA")
            Me.columnUV_EMAIL = MyBase.Columns("UV_EMAIL")
            Me.columnSLIKA = MyBase.Columns("SLIKA")
            Me.columnART_INSTRUKCIJE = MyBase.Columns("ART_INSTRUKCIJE")
            Me.columnART_DANITRAJANJA = MyBase.Columns("ART_DANITRAJANJA")
            Me.columnUV_JIB = MyBase.Columns("UV_JIB")
        End Sub
        
    End Class
    
End Class
