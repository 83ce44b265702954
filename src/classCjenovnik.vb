' Keeps one article's price record for one warehouse as plain properties, and a Shared in-memory
' price table that several Shared LINQ functions read. Those functions join the shared table with
' the article cache, and for POS also with the article group cache. They filter by warehouse and
' return a new DataTable shaped for POS, labels, a customer-order wizard or pump articles. A
' separate constructor binds an instance to one of several client forms and picks a form callback
' from the form name and an action string. CallClient later hands a DataTable and a message to
' that callback on the form's UI thread.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports DevExpress.XtraBars.Navigation

Partial Public Class classCjenovnik
    Implements IDisposable

    ''' <summary>
    ''' Form that CallClient invokes. Only the form-binding constructor sets it, so it stays Nothing
    ''' for instances built by the other two constructors.
    ''' </summary>
    Private _ClientForm As DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Callback on _ClientForm chosen by the form-binding constructor. CallClient passes it a
    ''' DataTable and a message string.
    ''' </summary>
    Private _callClientFinal As CallClientFinal


    ''' <summary>
    ''' Shared by every instance and by all the Shared query functions. Each query reads the columns
    ''' SKC_SIFRA and SKC_SKLADISTE, and some also read Pumpa, SKC_CIJENASA, SKC_CIJENABEZ,
    ''' SKC_POS_APOTEKACIJENABEZ, Grupa, Proizvodjac and SKC_OPIS, so the table must hold those
    ''' columns before the queries run.
    ''' </summary>
    Public Shared cacheSkladCijene As New DataTable
    ''' <summary>
    ''' These settings are Shared like the table, so a change made through any caller applies
    ''' everywhere. They start at expiry 2 days, idle 1 minute, Tip and Nacin 0, and Constructed
    ''' False.
    ''' </summary>
    Public Shared cacheSkladCijene_Datum As Date
    Public Shared cacheSkladCijene_Constructed As Boolean = False
    Public Shared cacheSkladCijene_ExpireInDays As Integer = 2
    Public Shared cacheSkladCijene_Tip As Integer = 0
    Public Shared cacheSkladCijene_IdleMinutes As Integer = 1
    Public Shared cacheSkladCijene_Nacin As Short = 0

    Private _Sifra As String
    Private _Skladiste As Integer
    Private _Naziv As String
    Private _JM As String
    Private _TAR_BROJ As String
    Private _TAR_POSTO As Decimal
    Private _NC As Decimal
    Private _CijenaBez As Decimal
    Private _CijenaSa As Decimal
    Private _MinKol As Decimal
    Private _MaxKol As Decimal
    Private _Web_IDE As Boolean
    Private _Export_Deklaracije As Boolean
    Private _Opis As String
    ''' <summary>
    ''' Starts at 0 explicitly, so an instance whose stock is never loaded reports zero.
    ''' </summary>
    Private _Stanje As Decimal = 0
    Private _POS_APOTEKACIJENABEZ As Decimal
    Private _POS_UDIOZAVODA As Decimal
    Private _HappyHour As Byte
    Private _AtraktivanOd, _AtraktivanDo As Date
    Private _Aktivno As Boolean
    Private _PorezIzracunat As Decimal
    Private _MarzaIzracunata As Decimal
    Private _MarzaPosizracunata As Decimal
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing, so Vrata never returns Nothing unless it is set
    ''' to Nothing.
    ''' </summary>
    Private _Vrsta As String = String.Empty
    Private _SKC_VS As Short
    Private _MinMarza As Decimal
    Private _ART_ZAMJENSKI As String
    Private _ART_CARINSKATARIFA As String

    Private _SKC_ROKDATUM As Date
    Private _ART_DATUMPRIJAVE As Date

    Public Property Sifra() As String
        Get
            Return _Sifra
        End Get
        Set(ByVal value As String)
            _Sifra = value
        End Set
    End Property

    Public Property Skladiste() As Integer
        Get
            Return _Skladiste
        End Get
        Set(ByVal value As Integer)
            _Skladiste = value
        End Set
    End Property

    Public Property Naziv() As String
        Get
            Return _Naziv
        End Get
        Set(ByVal value As String)
            _Naziv = value
        End Set
    End Property

    Public Property JM() As String
        Get
            Return _JM
        End Get
        Set(ByVal value As String)
            _JM = value
        End Set
    End Property

    Public Property TAR_BROJ() As String
        Get
            Return _TAR_BROJ
        End Get
        Set(ByVal value As String)
            _TAR_BROJ = value
        End Set
    End Property

    Public Property TAR_POSTO() As Decimal
        Get
            Return _TAR_POSTO
        End Get
        Set(ByVal value As Decimal)
            _TAR_POSTO = value
        End Set
    End Property

    Public Property NC() As Decimal
        Get
            Return _NC
        End Get
        Set(ByVal value As Decimal)
            _NC = value
        End Set
    End Property


    Public Property CijenaBez() As Decimal
        Get
            Return _CijenaBez
        End Get
        Set(ByVal value As Decimal)
            _CijenaBez = value
        End Set
    End Property

    Public Property CijenaSa() As Decimal
        Get
            Return _CijenaSa
        End Get
        Set(ByVal value As Decimal)
            _CijenaSa = value
        End Set
    End Property

    Public Property MinKol() As Decimal
        Get
            Return _MinKol
        End Get
        Set(ByVal value As Decimal)
            _MinKol = value
        End Set
    End Property

    Public Property MaxKol() As Decimal
        Get
            Return _MaxKol
        End Get
        Set(ByVal value As Decimal)
            _MaxKol = value
        End Set
    End Property

    Public Property Web_IDE() As Boolean
        Get
            Return _Web_IDE
        End Get
        Set(ByVal value As Boolean)
            _Web_IDE = value
        End Set
    End Property

    Public Property Export_Deklaracije() As Boolean
        Get
            Return _Export_Deklaracije
        End Get
        Set(ByVal value As Boolean)
            _Export_Deklaracije = value
        End Set
    End Property

    Public Property Opis() As String
        Get
            Return _Opis
        End Get
        Set(ByVal value As String)
            _Opis = value
        End Set
    End Property

    Public Property Stanje() As Decimal
        Get
            Return _Stanje
        End Get
        Set(ByVal value As Decimal)
            _Stanje = value
        End Set
    End Property

    Public Property POS_APOTEKACIJENABEZ() As Decimal
        Get
            Return _POS_APOTEKACIJENABEZ
        End Get
        Set(ByVal value As Decimal)
            _POS_APOTEKACIJENABEZ = value
        End Set
    End Property

    Public Property POS_UDIOZAVODA() As Decimal
        Get
            Return _POS_UDIOZAVODA
        End Get
        Set(ByVal value As Decimal)
            _POS_UDIOZAVODA = value
        End Set
    End Property

    Public Property HappyHour() As Byte
        Get
            Return _HappyHour
        End Get
        Set(ByVal value As Byte)
            _HappyHour = value
        End Set
    End Property

    Public Property AtraktivanOd() As Date
        Get
            Return _AtraktivanOd
        End Get
        Set(ByVal value As Date)
            _AtraktivanOd = value
        End Set
    End Property

    Public Property AtraktivanDo() As Date
        Get
            Return _AtraktivanDo
        End Get
        Set(ByVal value As Date)
            _AtraktivanDo = value
        End Set
    End Property

    Public Property Aktivno() As Boolean
        Get
            Return _Aktivno
        End Get
        Set(ByVal value As Boolean)
            _Aktivno = value
        End Set
    End Property

    Public Property PorezIzracunat() As Decimal
        Get
            Return _PorezIzracunat
        End Get
        Set(ByVal value As Decimal)
            _PorezIzracunat = value
        End Set
    End Property

    Public Property MarzaIzracunata() As Decimal
        Get
            Return _MarzaIzracunata
        End Get
        Set(ByVal value As Decimal)
            _MarzaIzracunata = value
        End Set
    End Property

    Public Property MarzaPosizracunata() As Decimal
        Get
            Return _MarzaPosizracunata
        End Get
        Set(ByVal value As Decimal)
            _MarzaPosizracunata = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _Vrsta; no field is named after the property itself.
    ''' </summary>
    Public Property Vrata() As String
        Get
            Return _Vrsta
        End Get
        Set(ByVal value As String)
            _Vrsta = value
        End Set
    End Property

    Public Property SKC_VS() As Short
        Get
            Return _SKC_VS
        End Get
        Set(ByVal value As Short)
            _SKC_VS = value
        End Set
    End Property

    Public Property MinMarza() As Decimal
        Get
            Return _MinMarza
        End Get
        Set(ByVal value As Decimal)
            _MinMarza = value
        End Set
    End Property

    Public Property ART_ZAMJENSKI() As String
        Get
            Return _ART_ZAMJENSKI
        End Get
        Set(ByVal value As String)
            _ART_ZAMJENSKI = value
        End Set
    End Property

    Public Property ART_CARINSKATARIFA() As String
        Get
            Return _ART_CARINSKATARIFA
        End Get
        Set(ByVal value As String)
            _ART_CARINSKATARIFA = value
        End Set
    End Property
    Public Property SKC_ROKDATUM() As Date
        Get
            Return _SKC_ROKDATUM
        End Get
        Set(ByVal value As Date)
            _SKC_ROKDATUM = value
        End Set
    End Property

    Public Property ART_DATUMPRIJAVE() As Date
        Get
            Return _ART_DATUMPRIJAVE
        End Get
        Set(ByVal value As Date)
            _ART_DATUMPRIJAVE = value
        End Set
    End Property

#Region " IDisposable Support "
    ' To detect redundant calls
    Private disposedValue As Boolean = False

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' No resources are released here; only the flag changes, so a second Dispose call has no
        ' further effect.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Tells the runtime not to run a finalizer for this object once Dispose has run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Leaves every field at its default so callers can fill the properties one by one.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Builds a record for one article in one warehouse and loads its prices at once. The warehouse
    ''' arrives as text, and VS is passed straight on to LoadArtikalCijene.
    ''' </summary>
    Public Sub New(ByVal sifraArtikla As String, ByVal Skladiste As String, ByVal VS As Short)
        Me.Sifra = sifraArtikla
        ' The string is converted to Integer, so "12" becomes 12. Text that is not a number throws
        ' here, before anything is loaded.
        Me.Skladiste = CType(Skladiste, Integer)
        Me.Naziv = String.Empty
        ' This call comes last so that Sifra, Skladiste and the empty Naziv are already set when
        ' it runs.
        Call Me.LoadArtikalCijene(VS)
    End Sub

    ''' <summary>
    ''' Binds the instance to a client form so that results can be sent back through CallClient.
    ''' Dummy is never read; the lookup depends only on ImeForme and, for one form, PosebnaAkcija.
    ''' </summary>
    Public Sub New(ByVal _Forma As DevExpress.XtraEditors.XtraForm, ByVal PosebnaAkcija As String, ByVal ImeForme As String, ByVal Dummy As Byte)

        ' The form name is lowercased first, so "CjenDobavBeldeliaForm" and
        ' "cjendobavbeldeliaform" both match the first case. A name that matches no case leaves
        ' both fields as Nothing.
        Select Case ImeForme.ToLower
            Case "cjendobavbeldeliaform"
                ' CType throws if _Forma is not really the form type named by ImeForme.
                _ClientForm = CType(_Forma, CjenDobavBeldeliaForm)
                ' The action is compared case-sensitively. An unknown action keeps _ClientForm set
                ' but leaves _callClientFinal as Nothing.
                Select Case PosebnaAkcija
                    Case "CjenovnikDobavljaca"
                        _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavBeldeliaForm).PopulateGridCjenovnikaDobavljacaCallback)
                    Case "CjenovnikDobavljacaPuni"
                        _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavBeldeliaForm).PopulateGridCjenaKodDobavljacaZaArtikalCallback)
                    Case "CjenovnikPripremni"
                        _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavBeldeliaForm).PopulateGridCjenovnikaCallback)
                    Case "CjenovnikPripremniNeaktivni"
                        _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavBeldeliaForm).PopulateGridCjenovnikaNeaktivnihCallback)
                End Select
            Case "cjendobavimportform"
                _ClientForm = CType(_Forma, CjenDobavImportForm)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavImportForm).PopulatePostojeciCjenovnikCallback)
            Case "cjendobavnewimportf"
                _ClientForm = CType(_Forma, CjenDobavNewImportF)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, CjenDobavNewImportF).PopulatePostojeciCjenovnikCallback)

            Case "narudzbedobavzbirna"
                _ClientForm = CType(_Forma, NarudzbeDobavZbirna)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, NarudzbeDobavZbirna).PopulateGridCjenovnikaDobavljacaCallback)
            Case "evidencijaserbrform"
                _ClientForm = CType(_Forma, EvidencijaSerBrForm)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, EvidencijaSerBrForm).PopulateGridCjenovnikaDobavljacaCallback)
            Case "rmnarudzbekupacaform"
                _ClientForm = CType(_Forma, RMNarudzbeKupacaForm)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, RMNarudzbeKupacaForm).PopulateGridCjenovnikaDobavljacaCallback)

            Case "narudzbedobavform"
                _ClientForm = CType(_Forma, NarudzbeDobavForm)
                _callClientFinal = New CallClientFinal(AddressOf CType(_ClientForm, NarudzbeDobavForm).PopulateGridCjenovnikaDobavljacaCallback)

        End Select

    End Sub

    ''' <summary>
    ''' Sends a result back to the bound form. Any failure is caught and dropped, including an
    ''' unbound form or a missing callback, so the caller is never told whether the form received
    ''' the data.
    ''' </summary>
    Private Sub CallClient(ByVal returnDT As DataTable, ByVal msg As String)
        Try
            ' Control.Invoke runs the callback on the form's UI thread and waits for it to finish,
            ' so worker-thread code can pass grid data safely.
            _ClientForm.Invoke(_callClientFinal, returnDT, msg)
        Catch ex As Exception
        End Try
        ' Gives up the rest of the thread's time slice after each hand-off.
        Thread.Sleep(1)
    End Sub


    ''' <summary>
    ''' Returns only SKC_SIFRA and SKC_CIJENASA. ZaSkladiste is compared with the row value through
    ''' late binding, so a warehouse id stored as a different numeric type still matches.
    ''' </summary>
    Friend Shared Function VratiPupmadjijskeArtikle(ByVal ZaSkladiste As Short) As DataTable

        Dim tblPumpeArtikli As New DataTable("PumpeArt")

        ' Only pump articles of ZaSkladiste are returned. The Pumpa column must be non-null in
        ' every row, because CBool throws on DBNull, and And evaluates both sides.
        Dim query = From skc In cacheSkladCijene Where skc("SKC_SIFRA") IsNot Nothing And CBool(skc("Pumpa")) = True Where skc("SKC_SKLADISTE") = ZaSkladiste Select SKC_SIFRA = skc("SKC_SIFRA"), SKC_CIJENASA = skc("SKC_CIJENASA")
        If query IsNot Nothing Then
            tblPumpeArtikli = modPomocneFunkcije.query_to_DataTable(query)
        End If

        Return tblPumpeArtikli
    End Function

    ''' <summary>
    ''' Builds the POS article list for one warehouse from three caches. The article and group
    ''' caches must already be loaded, or the joins find nothing.
    ''' </summary>
    Friend Shared Function PopulateArtikliPOS_LINQ(ByVal Skladiste As Integer) As DataTable

        Dim dtPosArtikalCache As New DataTable("POS")
        Dim qrySkladCijene = DataTableExtensions.AsEnumerable(cacheSkladCijene)
        ' The article cache comes from classArtikal, so it must be filled before this runs.
        Dim qryArtikli = DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli)

        ' These are inner joins, so a price row without a matching article, or an article whose
        ' group is missing, is dropped, and only groups with AGP_POSTANI True remain. The price is
        ' formatted to two decimals and parsed back, so 12.345 becomes 12.35. Both steps use the
        ' current culture. CDec and CInt throw on DBNull, so SKC_POS_APOTEKACIJENABEZ and
        ' ART_POS_PLUKASE must be filled in every joined row.
        Dim queryPOS = From skc In qrySkladCijene _
                       Join art In qryArtikli On skc("SKC_SIFRA") Equals art("ART_SIFRA") _
                       Join grp In classArtikliKategorije.cacheGrupeArtikala On art("ART_GRUPA") Equals grp("AGP_ID") _
                       Where grp("AGP_POSTANI") = True _
                       Where Skladiste = skc("SKC_SKLADISTE") Select SKC_SIFRA = CStr(art("ART_SIFRA")), ART_KATBR = art("ART_KATBR"), ART_NAZIV = art("ART_NAZIV"), ART_JM = art("ART_JM"), SKC_CIJENASA = CDec(FormatNumber(skc("SKC_CIJENASA"), 2)), SKC_POS_APOTEKACIJENABEZ = CDec(skc("SKC_POS_APOTEKACIJENABEZ")), AGP_BOJA = NullToInt32(grp("AGP_BOJA")), PLU = CInt(art("ART_POS_PLUKASE"))

        If queryPOS IsNot Nothing Then
            dtPosArtikalCache = query_to_DataTable(queryPOS)
        End If

        Return dtPosArtikalCache

    End Function

    ''' <summary>
    ''' Builds the rows for price labels in one warehouse. It joins prices to articles on the
    ''' article code, with no group filter.
    ''' </summary>
    Friend Shared Function PopulateArtikalaZaLabeleLINQ(ByVal zaSklad As Integer) As DataTable

        Dim dtCjenovnica As New DataTable("Cjenovnik")

        Dim qrySkladCijene = DataTableExtensions.AsEnumerable(cacheSkladCijene)
        Dim qryArtikli = DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli)

        ' Grupa, Proizvodjac and SKC_OPIS come from the price row, and the brand, rank and
        ' replacement code come from the article row. Only ART_ZAMJENSKI and SKC_OPIS pass through
        ' NullToPrazno; the other columns are copied as they are, apart from the converted prices
        ' and PLU.
        Dim query = From skc In qrySkladCijene Join art In qryArtikli On skc("SKC_SIFRA") Equals art("ART_SIFRA") Where skc("SKC_SKLADISTE") = zaSklad Select SKC_SIFRA = CStr(art("ART_SIFRA")), ART_KATBR = art("ART_KATBR"), ART_NAZIV = art("ART_NAZIV"), ART_JM = art("ART_JM"), SKC_CIJENABEZ = CDec(skc("SKC_CIJENABEZ")), SKC_CIJENASA = CDec(FormatNumber(skc("SKC_CIJENASA"), 2)), Grupa = skc("Grupa"), Proizvodjac = skc("Proizvodjac"), ART_MARKA = art("ART_MARKA"), ART_RANG = art("ART_RANG"), PLU = CInt(art("ART_POS_PLUKASE")), ART_ZAMJENSKI = NullToPrazno(art("ART_ZAMJENSKI")), SKC_OPIS = NullToPrazno(skc("SKC_OPIS"))


        If query IsNot Nothing Then
            dtCjenovnica = query_to_DataTable(query)
        End If

        Return dtCjenovnica
    End Function

    ''' <summary>
    ''' Same join and warehouse filter as the label query. It adds ART_ORGBROJ and leaves out PLU,
    ''' ART_ZAMJENSKI and SKC_OPIS, so its rows lack those columns.
    ''' </summary>
    Friend Shared Function PopulateArtikalaZaWizardNarKupacaLINQ(ByVal zaSkladiste As Integer) As DataTable

        Dim skladiste As Integer = zaSkladiste

        Dim dtArtikali As New DataTable("Artikli")

        Dim qrySkladCijene = DataTableExtensions.AsEnumerable(cacheSkladCijene)
        Dim qryArtikli = DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli)

        ' The price with tax is rounded to two decimals through FormatNumber, while SKC_CIJENABEZ
        ' keeps its full precision.
        Dim query = From skc In qrySkladCijene Join art In qryArtikli On skc("SKC_SIFRA") Equals art("ART_SIFRA") Where skc("SKC_SKLADISTE") = skladiste Select SKC_SIFRA = CStr(art("ART_SIFRA")), ART_KATBR = art("ART_KATBR"), ART_NAZIV = art("ART_NAZIV"), ART_JM = art("ART_JM"), ART_ORGBROJ = art("ART_ORGBROJ"), SKC_CIJENABEZ = CDec(skc("SKC_CIJENABEZ")), SKC_CIJENASA = CDec(FormatNumber(skc("SKC_CIJENASA"), 2)), Grupa = skc("Grupa"), Proizvodjac = skc("Proizvodjac"), ART_MARKA = art("ART_MARKA"), ART_RANG = art("ART_RANG")


        If query IsNot Nothing Then
            dtArtikali = query_to_DataTable(query)
        End If

        Return dtArtikali
    End Function


End Class
