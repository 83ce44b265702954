Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RobnoTablicaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RobnoTablicaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRMZ_ID = New Global.System.Data.DataColumn("RMZ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ID)
            Me.columnRMZ_SKLADISTE = New Global.System.Data.DataColumn("RMZ_SKLADISTE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_SKLADISTE)
            Me.columnRMZ_DOK = New Global.System.Data.DataColumn("RMZ_DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DOK)
            Me.columnRMZ_DATDOK = New Global.System.Data.DataColumn("RMZ_DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOK)
            Me.columnRMZ_VN = New Global.System.Data.DataColumn("RMZ_VN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_VN)
            Me.columnRMZ_NALOG = New Global.System.Data.DataColumn("RMZ_NALOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_NALOG)
            Me.columnRMZ_DATNALOG = New Global.System.Data.DataColumn("RMZ_DATNALOG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATNALOG)
            Me.columnRMZ_OBRJED = New Global.System.Data.DataColumn("RMZ_OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_OBRJED)
            Me.columnRMZ_VD = New Global.System.Data.DataColumn("RMZ_VD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_VD)
            Me.columnRMZ_PodVD = New Global.System.Data.DataColumn("RMZ_PodVD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PodVD)
            Me.columnRMZ_OTAC_ID = New Global.System.Data.DataColumn("RMZ_OTAC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_OTAC_ID)
            Me.columnRMZ_NAPOMENA = New Global.System.Data.DataColumn("RMZ_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_NAPOMENA)
            Me.columnRMZ_PARTNER = New Global.System.Data.DataColumn("RMZ_PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PARTNER)
            Me.columnRMZ_KONTOPAR = New Global.System.Data.DataColumn("RMZ_KONTOPAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_KONTOPAR)
            Me.columnRMZ_PRIMALAC = New Global.System.Data.DataColumn("RMZ_PRIMALAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PRIMALAC)
            Me.columnRMZ_PRIMALACOPIS = New Global.System.Data.DataColumn("RMZ_PRIMALACOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PRIMALACOPIS)
            Me.columnRMZ_DPO = New Global.System.Data.DataColumn("RMZ_DPO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DPO)
            Me.columnRMZ_PDVOSNOVICA = New Global.System.Data.DataColumn("RMZ_PDVOSNOVICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PDVOSNOVICA)
            Me.columnRMZ_STATVRIJEDNOST = New Global.System.Data.DataColumn("RMZ_STATVRIJEDNOST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_STATVRIJEDNOST)
            Me.columnRMZ_PDVDA = New Global.System.Data.DataColumn("RMZ_PDVDA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PDVDA)
            Me.columnRMZ_PDVNE = New Global.System.Data.DataColumn("RMZ_PDVNE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PDVNE)
            Me.columnRMZ_ZAVPOSTO = New Global.System.Data.DataColumn("RMZ_ZAVPOSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ZAVPOSTO)
            Me.columnRMZ_PDVKNJIGA = New Global.System.Data.DataColumn("RMZ_PDVKNJIGA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_PDVKNJIGA)
            Me.columnRMZ_DOKPRATECI = New Global.System.Data.DataColumn("RMZ_DOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DOKPRATECI)
            Me.columnRMZ_DATDOKPRATECI = New Global.System.Data.DataColumn("RMZ_DATDOKPRATECI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOKPRATECI)
            Me.columnRMZ_BF = New Global.System.Data.DataColumn("RMZ_BF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_BF)
            Me.columnRMZ_RF = New Global.System.Data.DataColumn("RMZ_RF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_RF)
            Me.columnRMZ_POS_KASA = New Global.System.Data.DataColumn("RMZ_POS_KASA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_KASA)
            Me.columnRMZ_POS_SMJENA = New Global.System.Data.DataColumn("RMZ_POS_SMJENA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_SMJENA)
            Me.columnRMZ_POS_STATUS = New Global.System.Data.DataColumn("RMZ_POS_STATUS", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_STATUS)
            Me.columnRMZ_POS_STOL = New Global.System.Data.DataColumn("RMZ_POS_STOL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_STOL)
            Me.columnRMZ_POS_IZNOSSABODOVA = New Global.System.Data.DataColumn("RMZ_POS_IZNOSSABODOVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_IZNOSSABODOVA)
            Me.columnRMZ_POS_SIFRAOSIGURANJA = New Global.System.Data.DataColumn("RMZ_POS_SIFRAOSIGURANJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_POS_SIFRAOSIGURANJA)
            Me.columnRMZ_MJESEC_PUMPA = New Global.System.Data.DataColumn("RMZ_MJESEC_PUMPA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_MJESEC_PUMPA)
            Me.columnRMZ_GODINA_PISTOLJ = New Global.System.Data.DataColumn("RMZ_GODINA_PISTOLJ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_GODINA_PISTOLJ)
            Me.columnRMZ_REAL_UGOVORID = New Global.System.Data.DataColumn("RMZ_REAL_UGOVORID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_REAL_UGOVORID)
            Me.columnRMZ_KNJIZENO = New Global.System.Data.DataColumn("RMZ_KNJIZENO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_KNJIZENO)
            Me.columnRMZ_FAKIZNOS = New Global.System.Data.DataColumn("RMZ_FAKIZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_FAKIZNOS)
            Me.columnRMZ_FAKPOPUST = New Global.System.Data.DataColumn("RMZ_FAKPOPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_FAKPOPUST)
            Me.columnRMZ_VALUTA = New Global.System.Data.DataColumn("RMZ_VALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_VALUTA)
            Me.columnRMZ_DDC = New Global.System.Data.DataColumn("RMZ_DDC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DDC)
            Me.columnRMZ_USERID = New Global.System.Data.DataColumn("RMZ_USERID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_USERID)
            Me.columnRMZ_DATUM_VRIJEME = New Global.System.Data.DataColumn("RMZ_DATUM_VRIJEME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATUM_VRIJEME)
            Me.columnRMZ_ISPORUKA_NACIN = New Global.System.Data.DataColumn("RMZ_ISPORUKA_NACIN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_NACIN)
            Me.columnRMZ_ISPORUKA_STATUS = New Global.System.Data.DataColumn("RMZ_ISPORUKA_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_STATUS)
            Me.columnRMZ_ISPORUKA_BESPLATNA = New Global.System.Data.DataColumn("RMZ_ISPORUKA_BESPLATNA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_BESPLATNA)
            Me.columnRMZ_ISPORUKA_BROJ = New Global.System.Data.DataColumn("RMZ_ISPORUKA_BROJ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_ISPORUKA_BROJ)
            Me.columnRMS_ID = New Global.System.Data.DataColumn("RMS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ID)
            Me.columnRMS_SIFRA = New Global.System.Data.DataColumn("RMS_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SIFRA)
            Me.columnRMS_ULAZ = New Global.System.Data.DataColumn("RMS_ULAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ULAZ)
            Me.columnRMS_IZLAZ = New Global.System.Data.DataColumn("RMS_IZLAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZ)
            Me.columnRMS_UNESENIBARKOD = New Global.System.Data.DataColumn("RMS_UNESENIBARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_UNESENIBARKOD)
            Me.columnRMS_FC = New Global.System.Data.DataColumn("RMS_FC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_FC)
            Me.columnRMS_ZAVISNI_NIV = New Global.System.Data.DataColumn("RMS_ZAVISNI_NIV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ZAVISNI_NIV)
            Me.columnRMS_NC = New Global.System.Data.DataColumn("RMS_NC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_NC)
            Me.columnRMS_MARZA = New Global.System.Data.DataColumn("RMS_MARZA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_MARZA)
            Me.columnRMS_VPC = New Global.System.Data.DataColumn("RMS_VPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_VPC)
            Me.columnRMS_MPC = New Global.System.Data.DataColumn("RMS_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_MPC)
            Me.columnRMS_POPUSTPOS = New Global.System.Data.DataColumn("RMS_POPUSTPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POPUSTPOS)
            Me.columnRMS_POPUSTV = New Global.System.Data.DataColumn("RMS_POPUSTV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POPUSTV)
            Me.columnRMS_POPUSTRACUNICA = New Global.System.Data.DataColumn("RMS_POPUSTRACUNICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POPUSTRACUNICA)
            Me.columnRMS_POPUSTOPIS = New Global.System.Data.DataColumn("RMS_POPUSTOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POPUSTOPIS)
            Me.columnRMS_TARIFA = New Global.System.Data.DataColumn("RMS_TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_TARIFA)
            Me.columnRMS_POREZPOS = New Global.System.Data.DataColumn("RMS_POREZPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POREZPOS)
            Me.columnRMS_POREZ = New Global.System.Data.DataColumn("RMS_POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POREZ)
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
            Me.columnRMS_SERBR = New Global.System.Data.DataColumn("RMS_SERBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SERBR)
            Me.columnRMS_GARANCIJA = New Global.System.Data.DataColumn("RMS_GARANCIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_GARANCIJA)
            Me.columnRMS_ROK = New Global.System.Data.DataColumn("RMS_ROK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_ROK)
            Me.columnRMS_DODATNIOPIS = New Global.System.Data.DataColumn("RMS_DODATNIOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_DODATNIOPIS)
            Me.columnRMS_POS_PRINTORDER = New Global.System.Data.DataColumn("RMS_POS_PRINTORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POS_PRINTORDER)
            Me.columnRMS_POS_UDIOZAVODA = New Global.System.Data.DataColumn("RMS_POS_UDIOZAVODA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POS_UDIOZAVODA)
            Me.columnRMS_POS_DOKTOR = New Global.System.Data.DataColumn("RMS_POS_DOKTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POS_DOKTOR)
            Me.columnRMS_STATUS = New Global.System.Data.DataColumn("RMS_STATUS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_STATUS)
            Me.columnRMS_OTACID = New Global.System.Data.DataColumn("RMS_OTACID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_OTACID)
            Me.columnRMS_USERID = New Global.System.Data.DataColumn("RMS_USERID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_USERID)
            Me.columnRMS_DATUM_VRIJEME = New Global.System.Data.DataColumn("RMS_DATUM_VRIJEME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_DATUM_VRIJEME)
            Me.columnART_NAZIV = New Global.System.Data.DataColumn("ART_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_NAZIV)
            Me.columnART_JM = New Global.System.Data.DataColumn("ART_JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_JM)
            Me.columnART_VRSTA = New Global.System.Data.DataColumn("ART_VRSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VRSTA)
            Me.columnART_KATBR = New Global.System.Data.DataColumn("ART_KATBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_KATBR)
            Me.columnART_MASA = New Global.System.Data.DataColumn("ART_MASA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MASA)
            Me.columnART_MASABRUTO = New Global.System.Data.DataColumn("ART_MASABRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MASABRUTO)
            Me.columnART_ZAPREMINA = New Global.System.Data.DataColumn("ART_ZAPREMINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ZAPREMINA)
            Me.columnART_TROSARINA = New Global.System.Data.DataColumn("ART_TROSARINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_TROSARINA)
            Me.columnART_PAKOVANJE = New Global.System.Data.DataColumn("ART_PAKOVANJE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_PAKOVANJE)
            Me.columnART_POS_PLUKASE = New Global.System.Data.DataColumn("ART_POS_PLUKASE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_POS_PLUKASE)
            Me.columnART_MARKA = New Global.System.Data.DataColumn("ART_MARKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MARKA)
            Me.columnART_RANG = New Global.System.Data.DataColumn("ART_RANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_RANG)
            Me.columnART_BREND = New Global.System.Data.DataColumn("ART_BREND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_BREND)
            Me.columnART_ORGBROJ = New Global.System.Data.DataColumn("ART_ORGBROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ORGBROJ)
            Me.columnART_CARINSKATARIFA = New Global.System.Data.DataColumn("ART_CARINSKATARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_CARINSKATARIFA)
            Me.columnP_JIB = New Global.System.Data.DataColumn("P_JIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_JIB)
            Me.columnP_PIB_LK = New Global.System.Data.DataColumn("P_PIB_LK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_PIB_LK)
            Me.columnP_NAZIV = New Global.System.Data.DataColumn("P_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAZIV)
            Me.columnP_ULICA = New Global.System.Data.DataColumn("P_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ULICA)
            Me.columnP_ZIP = New Global.System.Data.DataColumn("P_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ZIP)
            Me.columnP_TEL = New Global.System.Data.DataColumn("P_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_TEL)
            Me.columnP_FAX = New Global.System.Data.DataColumn("P_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_FAX)
            Me.columnPARTNERGRAD = New Global.System.Data.DataColumn("PARTNERGRAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNERGRAD)
            Me.columnP_EMAIL = New Global.System.Data.DataColumn("P_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_EMAIL)
            Me.columnSKL_NAZIV = New Global.System.Data.DataColumn("SKL_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKL_NAZIV)
            Me.columnOJ_NAZIV = New Global.System.Data.DataColumn("OJ_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOJ_NAZIV)
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnAGP_NAZIV = New Global.System.Data.DataColumn("AGP_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGP_NAZIV)
            Me.columnVDNaziv = New Global.System.Data.DataColumn("VDNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDNaziv)
            Me.columnAGP_KATEGORIJA = New Global.System.Data.DataColumn("AGP_KATEGORIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGP_KATEGORIJA)
            Me.columnRMZ_TKM = New Global.System.Data.DataColumn("RMZ_TKM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_TKM)
            Me.columnART_NAZIV2 = New Global.System.Data.DataColumn("ART_NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_NAZIV2)
            Me.columnDRZAVA_PORJEKLA = New Global.System.Data.DataColumn("DRZAVA_PORJEKLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_PORJEKLA)
            Me.columnPR_NAZIV = New Global.System.Data.DataColumn("PR_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_NAZIV)
            Me.columnPR_ADRESA = New Global.System.Data.DataColumn("PR_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_ADRESA)
            Me.columnPR_GRAD = New Global.System.Data.DataColumn("PR_GRAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_GRAD)
            Me.columnPR_ZIP = New Global.System.Data.DataColumn("PR_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_ZIP)
            Me.columnPR_TEL = New Global.System.Data.DataColumn("PR_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_TEL)
            Me.columnPR_FAX = New Global.System.Data.DataColumn("PR_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_FAX)
            Me.columnUV_NAZIV = New Global.System.Data.DataColumn("UV_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_NAZIV)
            Me.columnUV_ADRESA = New Global.System.Data.DataColumn("UV_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_ADRESA)
            Me.columnUV_GRAD = New Global.System.Data.DataColumn("UV_GRAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_GRAD)
            Me.columnUV_ZIP = New Global.System.Data.DataColumn("UV_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_ZIP)
            Me.columnUV_TEL = New Global.System.Data.DataColumn("UV_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_TEL)
            Me.columnUV_FAX = New Global.System.Data.DataColumn("UV_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_FAX)
            Me.columnART_ZAMJENSKI = New Global.System.Data.DataColumn("ART_ZAMJENSKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_ZAMJENSKI)
            Me.columnJUZER = New Global.System.Data.DataColumn("JUZER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUZER)
            Me.columnDATUM_TRAJANJA = New Global.System.Data.DataColumn("DATUM_TRAJANJA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_TRAJANJA)
            Me.columnUV_EMAIL = New Global.System.Data.DataColumn("UV_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_EMAIL)
            Me.columnSLIKA = New Global.System.Data.DataColumn("SLIKA", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIKA)
            Me.columnART_INSTRUKCIJE = New Global.System.Data.DataColumn("ART_INSTRUKCIJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INSTRUKCIJE)
            Me.columnART_DANITRAJANJA = New Global.System.Data.DataColumn("ART_DANITRAJANJA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_DANITRAJANJA)
            Me.columnUV_JIB = New Global.System.Data.DataColumn("UV_JIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV_JIB)
            Me.columnRMZ_ID.AutoIncrement = true
            Me.columnRMZ_ID.AutoIncrementSeed = -1
            Me.columnRMZ_ID.AutoIncrementStep = -1
            Me.columnRMZ_ID.AllowDBNull = false
            Me.columnRMZ_ID.ReadOnly = true
            Me.columnRMZ_SKLADISTE.AllowDBNull = false
            Me.columnRMZ_DOK.AllowDBNull = false
            Me.columnRMZ_DOK.MaxLength = 20
            Me.columnRMZ_DATDOK.AllowDBNull = false
            Me.columnRMZ_VN.MaxLength = 4
            Me.columnRMZ_NALOG.MaxLength = 6
            Me.columnRMZ_OBRJED.AllowDBNull = false
            Me.columnRMZ_OBRJED.MaxLength = 6
            Me.columnRMZ_VD.AllowDBNull = false
            Me.columnRMZ_PodVD.MaxLength = 24
            Me.columnRMZ_OTAC_ID.AllowDBNull = false
            Me.columnRMZ_NAPOMENA.MaxLength = 1000
            Me.columnRMZ_PARTNER.MaxLength = 13
            Me.columnRMZ_KONTOPAR.MaxLength = 10
            Me.columnRMZ_PRIMALAC.MaxLength = 13
            Me.columnRMZ_PRIMALACOPIS.MaxLength = 500
            Me.columnRMZ_STATVRIJEDNOST.AllowDBNull = false
            Me.columnRMZ_ZAVPOSTO.AllowDBNull = false
            Me.columnRMZ_DOKPRATECI.MaxLength = 200
            Me.columnRMZ_BF.MaxLength = 7
            Me.columnRMZ_RF.MaxLength = 7
            Me.columnRMZ_POS_SIFRAOSIGURANJA.MaxLength = 30
            Me.columnRMZ_KNJIZENO.AllowDBNull = false
            Me.columnRMZ_VALUTA.MaxLength = 4
            Me.columnRMZ_DDC.MaxLength = 50
            Me.columnRMZ_ISPORUKA_NACIN.AllowDBNull = false
            Me.columnRMZ_ISPORUKA_STATUS.AllowDBNull = false
            Me.columnRMZ_ISPORUKA_BESPLATNA.AllowDBNull = false
            Me.columnRMZ_ISPORUKA_BROJ.AllowDBNull = false
            Me.columnRMS_ID.AutoIncrement = true
            Me.columnRMS_ID.AutoIncrementSeed = -1
            Me.columnRMS_ID.AutoIncrementStep = -1
            Me.columnRMS_ID.AllowDBNull = false
            Me.columnRMS_ID.ReadOnly = true
            Me.columnRMS_SIFRA.MaxLength = 13
            Me.columnRMS_ULAZ.AllowDBNull = false
            Me.columnRMS_IZLAZ.AllowDBNull = false
            Me.columnRMS_UNESENIBARKOD.MaxLength = 13
            Me.columnRMS_FC.AllowDBNull = false
            Me.columnRMS_ZAVISNI_NIV.AllowDBNull = false
            Me.columnRMS_NC.AllowDBNull = false
            Me.columnRMS_MARZA.AllowDBNull = false
            Me.columnRMS_VPC.AllowDBNull = false
            Me.columnRMS_MPC.AllowDBNull = false
            Me.columnRMS_POPUSTPOS.AllowDBNull = false
            Me.columnRMS_POPUSTV.AllowDBNull = false
            Me.columnRMS_POPUSTRACUNICA.MaxLength = 50
            Me.columnRMS_POPUSTOPIS.MaxLength = 100
            Me.columnRMS_TARIFA.MaxLength = 2
            Me.columnRMS_POREZPOS.AllowDBNull = false
            Me.columnRMS_POREZ.AllowDBNull = false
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
            Me.columnRMS_SERBR.MaxLength = 1000
            Me.columnRMS_GARANCIJA.MaxLength = 50
            Me.columnRMS_ROK.MaxLength = 20
            Me.columnRMS_DODATNIOPIS.MaxLength = 500
            Me.columnRMS_POS_PRINTORDER.AllowDBNull = false
            Me.columnRMS_POS_UDIOZAVODA.AllowDBNull = false
            Me.columnRMS_POS_DOKTOR.MaxLength = 13
            Me.columnRMS_STATUS.AllowDBNull = false
            Me.columnRMS_OTACID.AllowDBNull = false
            Me.columnRMS_DATUM_VRIJEME.AllowDBNull = false
            Me.columnART_NAZIV.MaxLength = 100
            Me.columnART_JM.MaxLength = 8
            Me.columnART_VRSTA.MaxLength = 4
            Me.columnART_KATBR.MaxLength = 30
            Me.columnART_MASA.AllowDBNull = false
            Me.columnART_MASABRUTO.AllowDBNull = false
            Me.columnART_ZAPREMINA.AllowDBNull = false
            Me.columnART_TROSARINA.AllowDBNull = false
            Me.columnART_PAKOVANJE.AllowDBNull = false
            Me.columnART_POS_PLUKASE.AutoIncrement = true
            Me.columnART_POS_PLUKASE.AutoIncrementSeed = -1
            Me.columnART_POS_PLUKASE.AutoIncrementStep = -1
            Me.columnART_POS_PLUKASE.AllowDBNull = false
            Me.columnART_POS_PLUKASE.ReadOnly = true
            Me.columnART_MARKA.MaxLength = 30
            Me.columnART_RANG.MaxLength = 4
            Me.columnART_BREND.MaxLength = 30
            Me.columnART_ORGBROJ.MaxLength = 30
            Me.columnART_CARINSKATARIFA.MaxLength = 20
            Me.columnP_JIB.MaxLength = 13
            Me.columnP_PIB_LK.MaxLength = 13
            Me.columnP_NAZIV.MaxLength = 150
            Me.columnP_ULICA.MaxLength = 50
            Me.columnP_ZIP.MaxLength = 20
            Me.columnP_TEL.MaxLength = 20
            Me.columnP_FAX.MaxLength = 20
            Me.columnPARTNERGRAD.MaxLength = 40
            Me.columnP_EMAIL.MaxLength = 50
            Me.columnSKL_NAZIV.AllowDBNull = false
            Me.columnSKL_NAZIV.MaxLength = 50
            Me.columnOJ_NAZIV.AllowDBNull = false
            Me.columnOJ_NAZIV.MaxLength = 100
            Me.columnRBR.ReadOnly = true
        End Sub
        
    End Class
    
End Class
