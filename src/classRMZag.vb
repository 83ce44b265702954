' Holds the header of one document as plain fields behind numbered properties, and connects that
' header to the CloudRM web service and to the form that owns it. Every constructor first resets
' all fields to empty strings, zeros, default dates and one True flag. The integer constructor
' then loads by id. The form constructor instead binds a client form and picks one of that form's
' methods as the _callClientFinal delegate, based on the form's name. Each service method builds a
' fresh CloudRM client with the auto-login credentials, runs only while gOnlineOffLine is OnLine,
' reports exceptions through GlobalServiceMessage without rethrowing them, and either closes or
' aborts the client depending on a success flag.
Imports LineWin.LineWinData

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Web.Services.Protocols
Imports System.IO.IsolatedStorage
Imports DXTooltip = DevExpress.Utils.ToolTip
Imports System.Security.Cryptography.Pkcs
Imports System.ServiceModel
Imports DevExpress.Utils
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports System.Web.Configuration
Imports DXPopupMenu = DevExpress.Utils.Menu.DXPopupMenu





Partial Public Class classRMZag
    Implements IDisposable     'new

    ''' <summary>
    ''' Backing fields for the numbered properties below. Each field's type matches its property
    ''' (Short is Int16 and Integer is Int32 in VB), so no conversion happens on get or set.
    ''' </summary>
    Private _RMZ_ID As Integer
    Private _RMZ_SKLADISTE As Short
    Private _SKL_NAZIV As String
    Private _RMZ_DOK As String
    Private _RMZ_DATDOK As Date
    Private _RMZ_VN As String
    Private _RMZ_NALOG As String
    Private _RMZ_DATNALOG As Date
    Private _RMZ_OBRJED As String
    Private _OBRJEDNAZIV As String
    Private _RMZ_VD As Short
    Private _RMZ_PodVD As String
    Private _RMZ_OTAC_ID As Integer
    Private _RMZ_NAPOMENA As String
    Private _RMZ_PARTNER As String
    Private _PARTNERNAZIV As String
    Private _RMZ_KONTOPAR As String
    Private _KONTOPARNAZIV As String
    Private _RMZ_PRIMALAC As String
    Private _PRIMALACNAZIV As String
    Private _RMZ_PRIMALACOPIS As String
    Private _RMZ_DPO As Date
    Private _RMZ_PDVOSNOVICA As Decimal
    Private _RMZ_STATVRIJEDNOST As Decimal
    Private _RMZ_PDVDA As Decimal
    Private _RMZ_PDVNE As Decimal
    Private _RMZ_ZAVPOSTO As Decimal
    Private _RMZ_PDVKNJIGA As Short
    Private _RMZ_DOKPRATECI As String
    Private _RMZ_DATDOKPRATECI As Date
    Private _RMZ_BF As String
    Private _RMZ_RF As String
    Private _RMZ_POS_KASA As Short
    Private _RMZ_POS_SMJENA As Integer
    Private _RMZ_POS_STATUS As Short
    Private _RMZ_POS_STOL As Short
    Private _RMZ_POS_IZNOSSABODOVA As Decimal
    Private _RMZ_POS_SIFRAOSIGURANJA As String
    Private _RMZ_MJESEC_PUMPA As Short
    Private _RMZ_GODINA_PISTOLJ As Short
    Private _RMZ_REAL_UGOVORID As Integer
    Private _RMZ_KNJIZENO As Boolean
    Private _RMZ_FAKIZNOS As Decimal
    Private _RMZ_FAKPOPUST As Decimal
    Private _RMZ_VALUTA As String
    Private _RMZ_USERID As Guid
    Private _RMZ_ISPORUKA_NACIN As Short
    Private _RMZ_ISPORUKA_STATUS As Short
    Private _RMZ_ISPORUKA_BESPLATNA As Boolean
    Private _RMZ_ISPORUKA_BROJ As Integer
    Private _RMZ_TKM As String
    Private _ISPORUKANACIN As String
    Private _ISPORUKASTATUS As String
    Private _TIPPARTNERA As String
    Private _RMZ_VOZAC As String
    Private _RMZ_NARUDZBA As String
    Private _RMZ_DATNARUDZBE As Date

    Friend WithEvents wSVC4 As CloudRM4.CloudRM4Client
    Private disposedValue As Boolean ' To detect redundant calls


    ''' <summary>
    ''' Each P-numbered property is a plain get/set over its backing field with no validation, so
    ''' any value, including Nothing for strings, is stored as given. The constructors are the only
    ''' place that puts defaults in.
    ''' </summary>
    Public Property P01_RMZ_ID As Integer
        Get
            Return _RMZ_ID
        End Get
        Set(ByVal value As Integer)
            _RMZ_ID = value
        End Set
    End Property
    Public Property P02_RMZ_SKLADISTE As Int16
        Get
            Return _RMZ_SKLADISTE
        End Get
        Set(ByVal value As Int16)
            _RMZ_SKLADISTE = value
        End Set
    End Property
    ''' <summary>
    ''' F-prefixed properties hold text next to the coded P values, here the name next to
    ''' P02_RMZ_SKLADISTE. Nothing in this class fills or checks one from the other, so a caller
    ''' that changes a code must set the matching text itself.
    ''' </summary>
    Public Property F02_SKL_NAZIV As String
        Get
            Return _SKL_NAZIV
        End Get
        Set(ByVal value As String)
            _SKL_NAZIV = value
        End Set
    End Property
    Public Property P03_RMZ_DOK As String
        Get
            Return _RMZ_DOK
        End Get
        Set(ByVal value As String)
            _RMZ_DOK = value
        End Set
    End Property
    Public Property P04_RMZ_DATDOK As Date
        Get
            Return _RMZ_DATDOK
        End Get
        Set(ByVal value As Date)
            _RMZ_DATDOK = value
        End Set
    End Property
    Public Property P05_RMZ_VN As String
        Get
            Return _RMZ_VN
        End Get
        Set(ByVal value As String)
            _RMZ_VN = value
        End Set
    End Property
    Public Property P06_RMZ_NALOG As String
        Get
            Return _RMZ_NALOG
        End Get
        Set(ByVal value As String)
            _RMZ_NALOG = value
        End Set
    End Property
    Public Property P07_RMZ_DATNALOG As Date
        Get
            Return _RMZ_DATNALOG
        End Get
        Set(ByVal value As Date)
            _RMZ_DATNALOG = value
        End Set
    End Property
    Public Property P08_RMZ_OBRJED As String
        Get
            Return _RMZ_OBRJED
        End Get
        Set(ByVal value As String)
            _RMZ_OBRJED = value
        End Set
    End Property
    Public Property F08_OBRJEDNAZIV As String
        Get
            Return _OBRJEDNAZIV
        End Get
        Set(ByVal value As String)
            _OBRJEDNAZIV = value
        End Set
    End Property
    Public Property P09_RMZ_VD As Int16
        Get
            Return _RMZ_VD
        End Get
        Set(ByVal value As Int16)
            _RMZ_VD = value
        End Set
    End Property
    Public Property P10_RMZ_PodVD As String 'sifra vrste djelatnosti formata 0000-000
        Get
            Return _RMZ_PodVD
        End Get
        Set(ByVal value As String)
            _RMZ_PodVD = value
        End Set
    End Property
    Public Property P11_RMZ_OTAC_ID As Integer
        Get
            Return _RMZ_OTAC_ID
        End Get
        Set(ByVal value As Integer)
            _RMZ_OTAC_ID = value
        End Set
    End Property
    Public Property P12_RMZ_NAPOMENA As String
        Get
            Return _RMZ_NAPOMENA
        End Get
        Set(ByVal value As String)
            _RMZ_NAPOMENA = value
        End Set
    End Property
    Public Property P13_RMZ_PARTNER As String
        Get
            Return _RMZ_PARTNER
        End Get
        Set(ByVal value As String)
            _RMZ_PARTNER = value
        End Set
    End Property
    Public Property F13_PARTNERNAZIV As String
        Get
            Return _PARTNERNAZIV
        End Get
        Set(ByVal value As String)
            _PARTNERNAZIV = value
        End Set
    End Property
    Public Property P14_RMZ_KONTOPAR As String
        Get
            Return _RMZ_KONTOPAR
        End Get
        Set(ByVal value As String)
            _RMZ_KONTOPAR = value
        End Set
    End Property
    Public Property F14_KONTOPARNAZIV As String
        Get
            Return _KONTOPARNAZIV
        End Get
        Set(ByVal value As String)
            _KONTOPARNAZIV = value
        End Set
    End Property
    Public Property P15_RMZ_PRIMALAC As String
        Get
            Return _RMZ_PRIMALAC
        End Get
        Set(ByVal value As String)
            _RMZ_PRIMALAC = value
        End Set
    End Property
    Public Property F15_PRIMALACNAZIV As String
        Get
            Return _PRIMALACNAZIV
        End Get
        Set(ByVal value As String)
            _PRIMALACNAZIV = value
        End Set
    End Property
    Public Property P16_RMZ_PRIMALACOPIS As String
        Get
            Return _RMZ_PRIMALACOPIS
        End Get
        Set(ByVal value As String)
            _RMZ_PRIMALACOPIS = value
        End Set
    End Property
    Public Property P17_RMZ_DPO As Date
        Get
            Return _RMZ_DPO
        End Get
        Set(ByVal value As Date)
            _RMZ_DPO = value
        End Set
    End Property
    Public Property P18_RMZ_PDVOSNOVICA As Decimal
        Get
            Return _RMZ_PDVOSNOVICA
        End Get
        Set(ByVal value As Decimal)
            _RMZ_PDVOSNOVICA = value
        End Set
    End Property
    Public Property P19_RMZ_STATVRIJEDNOST As Decimal
        Get
            Return _RMZ_STATVRIJEDNOST
        End Get
        Set(ByVal value As Decimal)
            _RMZ_STATVRIJEDNOST = value
        End Set
    End Property
    Public Property P20_RMZ_PDVDA As Decimal
        Get
            Return _RMZ_PDVDA
        End Get
        Set(ByVal value As Decimal)
            _RMZ_PDVDA = value
        End Set
    End Property
    Public Property P21_RMZ_PDVNE As Decimal
        Get
            Return _RMZ_PDVNE
        End Get
        Set(ByVal value As Decimal)
            _RMZ_PDVNE = value
        End Set
    End Property
    Public Property P22_RMZ_ZAVPOSTO As Decimal
        Get
            Return _RMZ_ZAVPOSTO
        End Get
        Set(ByVal value As Decimal)
            _RMZ_ZAVPOSTO = value
        End Set
    End Property
    Public Property P23_RMZ_PDVKNJIGA As Int16
        Get
            Return _RMZ_PDVKNJIGA
        End Get
        Set(ByVal value As Int16)
            _RMZ_PDVKNJIGA = value
        End Set
    End Property
    Public Property P24_RMZ_DOKPRATECI As String
        Get
            Return _RMZ_DOKPRATECI
        End Get
        Set(ByVal value As String)
            _RMZ_DOKPRATECI = value
        End Set
    End Property
    Public Property P25_RMZ_DATDOKPRATECI As Date
        Get
            Return _RMZ_DATDOKPRATECI
        End Get
        Set(ByVal value As Date)
            _RMZ_DATDOKPRATECI = value
        End Set
    End Property
    Public Property P26_RMZ_BF As String
        Get
            Return _RMZ_BF
        End Get
        Set(ByVal value As String)
            _RMZ_BF = value
        End Set
    End Property
    Public Property P27_RMZ_RF As String
        Get
            Return _RMZ_RF
        End Get
        Set(ByVal value As String)
            _RMZ_RF = value
        End Set
    End Property
    Public Property P28_RMZ_POS_KASA As Int16
        Get
            Return _RMZ_POS_KASA
        End Get
        Set(ByVal value As Int16)
            _RMZ_POS_KASA = value
        End Set
    End Property
    Public Property P29_RMZ_POS_SMJENA As Int32
        Get
            Return _RMZ_POS_SMJENA
        End Get
        Set(ByVal value As Int32)
            _RMZ_POS_SMJENA = value
        End Set
    End Property
    Public Property P30_RMZ_POS_STATUS As Int16
        Get
            Return _RMZ_POS_STATUS
        End Get
        Set(ByVal value As Int16)
            _RMZ_POS_STATUS = value
        End Set
    End Property
    Public Property P31_RMZ_POS_STOL As Int16
        Get
            Return _RMZ_POS_STOL
        End Get
        Set(ByVal value As Int16)
            _RMZ_POS_STOL = value
        End Set
    End Property
    Public Property P32_RMZ_POS_IZNOSSABODOVA As Decimal
        Get
            Return _RMZ_POS_IZNOSSABODOVA
        End Get
        Set(ByVal value As Decimal)
            _RMZ_POS_IZNOSSABODOVA = value
        End Set
    End Property
    Public Property P33_RMZ_POS_SIFRAOSIGURANJA As String
        Get
            Return _RMZ_POS_SIFRAOSIGURANJA
        End Get
        Set(ByVal value As String)
            _RMZ_POS_SIFRAOSIGURANJA = value
        End Set
    End Property
    Public Property P34_RMZ_MJESEC_PUMPA As Int16
        Get
            Return _RMZ_MJESEC_PUMPA
        End Get
        Set(ByVal value As Int16)
            _RMZ_MJESEC_PUMPA = value
        End Set
    End Property
    Public Property P35_RMZ_GODINA_PISTOLJ As Int16
        Get
            Return _RMZ_GODINA_PISTOLJ
        End Get
        Set(ByVal value As Int16)
            _RMZ_GODINA_PISTOLJ = value
        End Set
    End Property
    Public Property P36_RMZ_REAL_UGOVORID As Integer
        Get
            Return _RMZ_REAL_UGOVORID
        End Get
        Set(ByVal value As Integer)
            _RMZ_REAL_UGOVORID = value
        End Set
    End Property
    Public Property P37_RMZ_KNJIZENO As Boolean
        Get
            Return _RMZ_KNJIZENO
        End Get
        Set(ByVal value As Boolean)
            _RMZ_KNJIZENO = value
        End Set
    End Property
    Public Property P38_RMZ_FAKIZNOS As Decimal
        Get
            Return _RMZ_FAKIZNOS
        End Get
        Set(ByVal value As Decimal)
            _RMZ_FAKIZNOS = value
        End Set
    End Property
    Public Property P39_RMZ_FAKPOPUST As Decimal
        Get
            Return _RMZ_FAKPOPUST
        End Get
        Set(ByVal value As Decimal)
            _RMZ_FAKPOPUST = value
        End Set
    End Property
    Public Property P40_RMZ_VALUTA As String
        Get
            Return _RMZ_VALUTA
        End Get
        Set(ByVal value As String)
            _RMZ_VALUTA = value
        End Set
    End Property
    ''' <summary>
    ''' Guid is a value type, so this property never holds Nothing. Assigning Nothing in the
    ''' constructors stores Guid's default value.
    ''' </summary>
    Public Property P41_RMZ_USERID As Guid
        Get
            Return _RMZ_USERID
        End Get
        Set(ByVal value As Guid)
            _RMZ_USERID = value
        End Set
    End Property
    Public Property P42_RMZ_ISPORUKA_NACIN As Int16
        Get
            Return _RMZ_ISPORUKA_NACIN
        End Get
        Set(ByVal value As Int16)
            _RMZ_ISPORUKA_NACIN = value
        End Set
    End Property
    Public Property P43_RMZ_ISPORUKA_STATUS As Int16
        Get
            Return _RMZ_ISPORUKA_STATUS
        End Get
        Set(ByVal value As Int16)
            _RMZ_ISPORUKA_STATUS = value
        End Set
    End Property
    Public Property P44_RMZ_ISPORUKA_BESPLATNA As Boolean
        Get
            Return _RMZ_ISPORUKA_BESPLATNA
        End Get
        Set(ByVal value As Boolean)
            _RMZ_ISPORUKA_BESPLATNA = value
        End Set
    End Property
    Public Property P45_RMZ_ISPORUKA_BROJ As Integer
        Get
            Return _RMZ_ISPORUKA_BROJ
        End Get
        Set(ByVal value As Integer)
            _RMZ_ISPORUKA_BROJ = value
        End Set
    End Property
    Public Property P46_RMZ_TKM As String
        Get
            Return _RMZ_TKM
        End Get
        Set(ByVal value As String)
            _RMZ_TKM = value
        End Set
    End Property
    ''' <summary>
    ''' Prikazni naziv polja, koristi se u Naslovnoj liniji form-e na koju se pretražuje (rezultatForma).
    ''' </summary>
    Public Property F42_ISPORUKANACIN As String
        Get
            Return _ISPORUKANACIN
        End Get
        Set(ByVal value As String)
            _ISPORUKANACIN = value
        End Set
    End Property
    Public Property F43_ISPORUKASTATUS As String
        Get
            Return _ISPORUKASTATUS
        End Get
        Set(ByVal value As String)
            _ISPORUKASTATUS = value
        End Set
    End Property
    Public Property F44_TIPPARTNERA As String
        Get
            Return _TIPPARTNERA
        End Get
        Set(ByVal value As String)
            _TIPPARTNERA = value
        End Set
    End Property

    Public Property P47_RMZ_VOZAC As String
        Get
            Return _RMZ_VOZAC
        End Get
        Set(ByVal value As String)
            _RMZ_VOZAC = value
        End Set
    End Property
    Public Property P48_RMZ_NARUDZBA As String
        Get
            Return _RMZ_NARUDZBA
        End Get
        Set(ByVal value As String)
            _RMZ_NARUDZBA = value
        End Set
    End Property
    Public Property P49_RMZ_DATNARUDZBE As Date
        Get
            Return _RMZ_DATNARUDZBE
        End Get
        Set(ByVal value As Date)
            _RMZ_DATNARUDZBE = value
        End Set
    End Property

    ''' <summary>
    ''' Set only by the form constructor, to the method it chose on the bound form. It stays Nothing
    ''' for objects built with the other constructors, or when the form name matches no case.
    ''' </summary>
    Private _callClientFinal As CallClientFinal
    Private _ClientForm As XtraForm
    ''' <summary>
    ''' Write-only. The setter stores into _CallCallback, a separate field from _callClientFinal, so
    ''' assigning here does not replace the delegate that the form constructor picked.
    ''' </summary>
    Public WriteOnly Property CallClientCallback() As PravilaIzvodaDelegat
        Set(ByVal value As PravilaIzvodaDelegat)
            _CallCallback = value
        End Set

    End Property
    ''' <summary>
    ''' The form constructor sets the backing field directly. After that constructor, this returns
    ''' the form passed in when the name matched a known case, and Nothing otherwise.
    ''' </summary>
    Public Property ClientForm() As XtraForm
        Get
            Return _ClientForm
        End Get
        Set(ByVal value As XtraForm)
            _ClientForm = value
        End Set
    End Property



    Private _CallCallback As PravilaIzvodaDelegat

    ''' <summary>
    ''' Puts every header field into its empty state: strings become empty, numbers zero, dates the
    ''' default Date and the user Guid its default. P37_RMZ_KNJIZENO becomes False and
    ''' P44_RMZ_ISPORUKA_BESPLATNA becomes True, the only Boolean that starts True. No service call
    ''' or form binding happens here.
    ''' </summary>
    Public Sub New()
        Me.P01_RMZ_ID = 0
        Me.P02_RMZ_SKLADISTE = 0
        Me.F02_SKL_NAZIV = ""
        Me.P03_RMZ_DOK = ""
        Me.P04_RMZ_DATDOK = New DateTime
        Me.P05_RMZ_VN = ""
        Me.P06_RMZ_NALOG = ""
        Me.P07_RMZ_DATNALOG = New DateTime
        Me.P08_RMZ_OBRJED = ""
        Me.F08_OBRJEDNAZIV = ""
        Me.P09_RMZ_VD = 0
        Me.P10_RMZ_PodVD = ""
        Me.P11_RMZ_OTAC_ID = 0
        Me.P12_RMZ_NAPOMENA = ""
        Me.P13_RMZ_PARTNER = ""
        Me.F13_PARTNERNAZIV = ""
        Me.P14_RMZ_KONTOPAR = ""
        Me.F14_KONTOPARNAZIV = ""
        Me.P15_RMZ_PRIMALAC = ""
        Me.F15_PRIMALACNAZIV = ""
        Me.P16_RMZ_PRIMALACOPIS = ""
        Me.P17_RMZ_DPO = New DateTime
        Me.P18_RMZ_PDVOSNOVICA = 0
        Me.P19_RMZ_STATVRIJEDNOST = 0
        Me.P20_RMZ_PDVDA = 0
        Me.P21_RMZ_PDVNE = 0
        Me.P22_RMZ_ZAVPOSTO = 0
        Me.P23_RMZ_PDVKNJIGA = 0
        Me.P24_RMZ_DOKPRATECI = ""
        Me.P25_RMZ_DATDOKPRATECI = New DateTime
        Me.P26_RMZ_BF = ""
        Me.P27_RMZ_RF = ""
        Me.P28_RMZ_POS_KASA = 0
        Me.P29_RMZ_POS_SMJENA = 0
        Me.P30_RMZ_POS_STATUS = 0
        Me.P31_RMZ_POS_STOL = 0
        Me.P32_RMZ_POS_IZNOSSABODOVA = 0
        Me.P33_RMZ_POS_SIFRAOSIGURANJA = ""
        Me.P34_RMZ_MJESEC_PUMPA = 0
        Me.P35_RMZ_GODINA_PISTOLJ = 0
        Me.P36_RMZ_REAL_UGOVORID = 0
        Me.P37_RMZ_KNJIZENO = False
        Me.P38_RMZ_FAKIZNOS = 0
        Me.P39_RMZ_FAKPOPUST = 0
        Me.P40_RMZ_VALUTA = ""
        Me.P41_RMZ_USERID = Nothing
        Me.P42_RMZ_ISPORUKA_NACIN = 0
        Me.P43_RMZ_ISPORUKA_STATUS = 0
        Me.P44_RMZ_ISPORUKA_BESPLATNA = True
        Me.P45_RMZ_ISPORUKA_BROJ = 0
        Me.P46_RMZ_TKM = ""
        Me.F42_ISPORUKANACIN = ""
        Me.F43_ISPORUKASTATUS = ""
        Me.F44_TIPPARTNERA = ""
        Me.P47_RMZ_VOZAC = ""
        Me.P48_RMZ_NARUDZBA = ""


    End Sub


    ''' <summary>
    ''' Applies the same defaults as the parameterless constructor, then reads the header for ZagID.
    ''' </summary>
    Public Sub New(ByVal ZagID As Integer)

        Me.P01_RMZ_ID = 0
        Me.P02_RMZ_SKLADISTE = 0
        Me.F02_SKL_NAZIV = ""
        Me.P03_RMZ_DOK = ""
        Me.P04_RMZ_DATDOK = New DateTime
        Me.P05_RMZ_VN = ""
        Me.P06_RMZ_NALOG = ""
        Me.P07_RMZ_DATNALOG = New DateTime
        Me.P08_RMZ_OBRJED = ""
        Me.F08_OBRJEDNAZIV = ""
        Me.P09_RMZ_VD = 0
        Me.P10_RMZ_PodVD = ""
        Me.P11_RMZ_OTAC_ID = 0
        Me.P12_RMZ_NAPOMENA = ""
        Me.P13_RMZ_PARTNER = ""
        Me.F13_PARTNERNAZIV = ""
        Me.P14_RMZ_KONTOPAR = ""
        Me.F14_KONTOPARNAZIV = ""
        Me.P15_RMZ_PRIMALAC = ""
        Me.F15_PRIMALACNAZIV = ""
        Me.P16_RMZ_PRIMALACOPIS = ""
        Me.P17_RMZ_DPO = New DateTime
        Me.P18_RMZ_PDVOSNOVICA = 0
        Me.P19_RMZ_STATVRIJEDNOST = 0
        Me.P20_RMZ_PDVDA = 0
        Me.P21_RMZ_PDVNE = 0
        Me.P22_RMZ_ZAVPOSTO = 0
        Me.P23_RMZ_PDVKNJIGA = 0
        Me.P24_RMZ_DOKPRATECI = ""
        Me.P25_RMZ_DATDOKPRATECI = New DateTime
        Me.P26_RMZ_BF = ""
        Me.P27_RMZ_RF = ""
        Me.P28_RMZ_POS_KASA = 0
        Me.P29_RMZ_POS_SMJENA = 0
        Me.P30_RMZ_POS_STATUS = 0
        Me.P31_RMZ_POS_STOL = 0
        Me.P32_RMZ_POS_IZNOSSABODOVA = 0
        Me.P33_RMZ_POS_SIFRAOSIGURANJA = ""
        Me.P34_RMZ_MJESEC_PUMPA = 0
        Me.P35_RMZ_GODINA_PISTOLJ = 0
        Me.P36_RMZ_REAL_UGOVORID = 0
        Me.P37_RMZ_KNJIZENO = False
        Me.P38_RMZ_FAKIZNOS = 0
        Me.P39_RMZ_FAKPOPUST = 0
        Me.P40_RMZ_VALUTA = ""
        Me.P41_RMZ_USERID = Nothing
        Me.P42_RMZ_ISPORUKA_NACIN = 0
        Me.P43_RMZ_ISPORUKA_STATUS = 0
        Me.P44_RMZ_ISPORUKA_BESPLATNA = True
        Me.P45_RMZ_ISPORUKA_BROJ = 0
        Me.P46_RMZ_TKM = ""
        Me.F42_ISPORUKANACIN = ""
        Me.F43_ISPORUKASTATUS = ""
        Me.F44_TIPPARTNERA = ""
        Me.P47_RMZ_VOZAC = ""
        Me.P48_RMZ_NARUDZBA = ""


        ' Load is called last so the resets above cannot overwrite what it sets. Moving this line
        ' earlier would wipe the loaded values back to defaults.
        Me.Load(ZagID)

    End Sub


#Region "Specijalni"
    ''' <summary>
    ''' Ovo je specijalni konstruktor. Koristi se samo za slučaj kad je 
    ''' PosebnaAkcija = "StavkeTendera". Inače Me.ClientForm = _Forma
    ''' </summary>
    ''' <param name="_Forma">Forma koja poziva klasu (Me.ClientForm je uvijek ovo)</param>
    ''' <param name="PosebnaAkcija">
    ''' PosebnaAkcija = "StavkeTendera" znači samo da se radi o ribomaterijalu koji se vodi preko tendera, 
    ''' ne znači se izdatnica treba snizavati po LL ili SS
    ''' </param>
    Public Sub New(ByVal _Forma As XtraForm, ByVal PosebnaAkcija As String, ByVal ImeForme As String)

        ' Same resets as the other constructors, but no Load follows, so P01_RMZ_ID stays 0 until
        ' a caller sets it.
        Me.P01_RMZ_ID = 0
        Me.P02_RMZ_SKLADISTE = 0
        Me.F02_SKL_NAZIV = ""
        Me.P03_RMZ_DOK = ""
        Me.P04_RMZ_DATDOK = New DateTime
        Me.P05_RMZ_VN = ""
        Me.P06_RMZ_NALOG = ""
        Me.P07_RMZ_DATNALOG = New DateTime
        Me.P08_RMZ_OBRJED = ""
        Me.F08_OBRJEDNAZIV = ""
        Me.P09_RMZ_VD = 0
        Me.P10_RMZ_PodVD = ""
        Me.P11_RMZ_OTAC_ID = 0
        Me.P12_RMZ_NAPOMENA = ""
        Me.P13_RMZ_PARTNER = ""
        Me.F13_PARTNERNAZIV = ""
        Me.P14_RMZ_KONTOPAR = ""
        Me.F14_KONTOPARNAZIV = ""
        Me.P15_RMZ_PRIMALAC = ""
        Me.F15_PRIMALACNAZIV = ""
        Me.P16_RMZ_PRIMALACOPIS = ""
        Me.P17_RMZ_DPO = New DateTime
        Me.P18_RMZ_PDVOSNOVICA = 0
        Me.P19_RMZ_STATVRIJEDNOST = 0
        Me.P20_RMZ_PDVDA = 0
        Me.P21_RMZ_PDVNE = 0
        Me.P22_RMZ_ZAVPOSTO = 0
        Me.P23_RMZ_PDVKNJIGA = 0
        Me.P24_RMZ_DOKPRATECI = ""
        Me.P25_RMZ_DATDOKPRATECI = New DateTime
        Me.P26_RMZ_BF = ""
        Me.P27_RMZ_RF = ""
        Me.P28_RMZ_POS_KASA = 0
        Me.P29_RMZ_POS_SMJENA = 0
        Me.P30_RMZ_POS_STATUS = 0
        Me.P31_RMZ_POS_STOL = 0
        Me.P32_RMZ_POS_IZNOSSABODOVA = 0
        Me.P33_RMZ_POS_SIFRAOSIGURANJA = ""
        Me.P34_RMZ_MJESEC_PUMPA = 0
        Me.P35_RMZ_GODINA_PISTOLJ = 0
        Me.P36_RMZ_REAL_UGOVORID = 0
        Me.P37_RMZ_KNJIZENO = False
        Me.P38_RMZ_FAKIZNOS = 0
        Me.P39_RMZ_FAKPOPUST = 0
        Me.P40_RMZ_VALUTA = ""
        Me.P41_RMZ_USERID = Nothing
        Me.P42_RMZ_ISPORUKA_NACIN = 0
        Me.P43_RMZ_ISPORUKA_STATUS = 0
        Me.P44_RMZ_ISPORUKA_BESPLATNA = True
        Me.P45_RMZ_ISPORUKA_BROJ = 0
        Me.P46_RMZ_TKM = ""

        Me.F42_ISPORUKANACIN = ""
        Me.F43_ISPORUKASTATUS = ""
        Me.F44_TIPPARTNERA = ""
        Me.P47_RMZ_VOZAC = ""
        Me.P48_RMZ_NARUDZBA = ""


        ' ImeForme is lower-cased before matching, so "FaktureForm" and "faktureform" select the
        ' same case. A name with no matching case leaves both _ClientForm and _callClientFinal as
        ' Nothing. A Nothing ImeForme throws on ToLower before any case is tried.
        Select Case ImeForme.ToLower
            Case "faktureservisiform"
                ' CType to the concrete form type throws InvalidCastException if _Forma is not
                ' that form, so the name and the object passed in must agree. AddressOf then binds
                ' the delegate to that exact form instance, not to the form type.
                Me._ClientForm = CType(_Forma, FaktureServisiForm)
                _callClientFinal = AddressOf CType(_ClientForm, FaktureServisiForm).PorukaKraja
            Case "rmservisnaform"
                Me._ClientForm = CType(_Forma, RMServisnaForm)
                _callClientFinal = AddressOf CType(_ClientForm, RMServisnaForm).PorukaKraja
            Case "faktureform"
                Me._ClientForm = CType(_Forma, FaktureForm)
                ' PosebnaAkcija matters only for faktureform and kalkulacijeform. For example,
                ' ImeForme "FaktureForm" with PosebnaAkcija "StavkeTendera" binds
                ' StavkeTenderaCallback; with any other PosebnaAkcija it binds
                ' PopulateGridZagPrekoKlaseCallBack.
                If PosebnaAkcija = "StavkeTendera" Then
                    _callClientFinal = AddressOf CType(_ClientForm, FaktureForm).StavkeTenderaCallback
                Else
                    'povratak rezultata insert/update/delete preko klase kao MeassageBox 
                    _callClientFinal = AddressOf CType(_ClientForm, FaktureForm).PopulateGridZagPrekoKlaseCallBack 'na klijentu populatezagcallback za messagebox
                End If
            Case "kalkulacijeform"
                Me._ClientForm = CType(_Forma, KalkulacijeForm)
                ' Same split as faktureform: "StavkeTendera" binds StavkeTenderaCallback, and any
                ' other value binds PopulateGridZavisnihCallback.
                If PosebnaAkcija = "StavkeTendera" Then
                    _callClientFinal = AddressOf CType(_ClientForm, KalkulacijeForm).StavkeTenderaCallback
                Else
                    _callClientFinal = AddressOf CType(_ClientForm, KalkulacijeForm).PopulateGridZavisnihCallback
                End If
            ' prijenosniceform always binds PopulateGridZavisnihCallback, the method
            ' kalkulacijeform uses outside the tender case, and ignores PosebnaAkcija.
            Case "prijenosniceform"
                Me._ClientForm = CType(_Forma, PrijenosniceForm)
                _callClientFinal = AddressOf CType(_ClientForm, PrijenosniceForm).PopulateGridZavisnihCallback
            ' rmnarudzbekupacaform and narudzbedobavform always get StavkeTenderaCallback,
            ' whatever PosebnaAkcija holds.
            Case "rmnarudzbekupacaform"
                Me._ClientForm = CType(_Forma, RMNarudzbeKupacaForm)
                _callClientFinal = AddressOf CType(_ClientForm, RMNarudzbeKupacaForm).StavkeTenderaCallback
            Case "narudzbedobavform"
                Me._ClientForm = CType(_Forma, NarudzbeDobavForm)
                _callClientFinal = AddressOf CType(_ClientForm, NarudzbeDobavForm).StavkeTenderaCallback 'messagebox
            Case "kalkulacijeservisiform"
                ' Like faktureservisiform and rmservisnaform, this case binds PorukaKraja
                ' regardless of PosebnaAkcija.
                Me._ClientForm = CType(_Forma, KalkulacijeServisiForm)
                _callClientFinal = AddressOf CType(_ClientForm, KalkulacijeServisiForm).PorukaKraja


        End Select

    End Sub
#End Region



#Region "Specijalni"
    ''' <summary>
    ''' Specijalni pojedinačna stavka, u klasi RMStavke
    ''' </summary>
    ''' <param name="SaSkladista"></param>
    ''' <param name="Godina"></param>
    Friend Function DajMiNoviBrojIzdatnice(ByVal SaSkladista As Short, ByVal Godina As Short) As String
        ' This value is returned unchanged when gOnlineOffLine is not 1 or when the service call
        ' throws. An empty string means no document number was obtained.
        Dim rez1 As String = String.Empty

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Get Service reference
            Dim wSVC As New CloudRM.CloudRMClient
            ' success turns True only after both the service call and Close have finished. A throw
            ' from Close itself therefore still leaves it False, so the Finally block aborts the
            ' client.
            Dim success As Boolean = False
            ' Credentials come from the global auto-login values, and the endpoint address is set
            ' from Get_BL_Service_URI("CloudRM") before any call, so each new client targets that
            ' address.
            wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
            wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                ' Sends the company GUID, the source warehouse, the year and the fixed value 96.
                ' The returned string becomes the result exactly as the service gives it, with no
                ' checks here.
                rez1 = wSVC.DajMiNoviBrojIzdatnice(gFirmaGUID, SaSkladista, Godina, 96)
                wSVC.Close()
                success = True
            Catch ex As Exception
                ' The exception is reported here and not rethrown, so the method returns an empty
                ' string.
                Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Not (success) Then
                    ' Abort tears the channel down without the orderly shutdown Close attempts.
                    ' This matters because Close on a faulted channel would throw again from
                    ' inside Finally.
                    wSVC.Abort()
                End If
            End Try
        End If

        Return rez1
    End Function


#End Region

    ''' <summary>
    ''' Always passes a table and a message on to CallClient for header zaZagId, whether the service
    ''' was reached or not.
    ''' </summary>
    Friend Sub PopulateZavisneTroskoveKalk_Pri(ByVal zaZagId As Integer)
        ' Starts as an empty table named ZavTroskovi. Offline, or when the call throws, CallClient
        ' receives this empty table. A successful call replaces it with whatever the service
        ' returns.
        Dim dt As New DataTable("ZavTroskovi")
        ' Goes to PopulateGridKalkZavisni together with the id. It stays an empty string offline
        ' or when the call throws.
        Dim poruka As String = String.Empty

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim wSVC As New CloudRM.CloudRMClient
            Dim success = False
            wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword

            wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                ' Same success-flag pattern as DajMiNoviBrojIzdatnice: Close runs inside the Try,
                ' and Abort runs in Finally whenever the call or Close threw.
                dt = wSVC.PopulateGridKalkZavisni(gFirmaGUID, zaZagId, poruka)
                wSVC.Close()
                success = True
            Catch ex As Exception
                Call GlobalServiceMessage(Me.GetType().Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Not (success) Then
                    wSVC.Abort()
                End If
            End Try
        End If

        ' Sits outside both the online check and the Try, so CallClient runs on every path. After
        ' a failure, the caller gets the error through GlobalServiceMessage and also the empty
        ' table here.
        CallClient(dt, poruka)


    End Sub

    '''
    ''' <summary>
    '''  run na serveru   
    ''' pozvana iz faktureform.StavkeTenderaClick() i KalkulacijeForm_StavkeTenderaClick(),pozivac-StavkeTender
    ''' </summary>
    ''' <param name="naDan"></param>
    ''' <param name="zaPartnera"></param>
    ''' <param name="Tip"></param>
    Friend Function PopulateTenderiZaFakturuKalkulaciju(ByVal naDan As Date, ByVal zaPartnera As String, ByVal Tip As Byte) As DataTable

        ' A new DataSet has no tables. Offline, or when the call throws, the Tables.Count check
        ' below therefore returns Nothing rather than an empty table.
        Dim ds As New DataSet("zaTendere")
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Get Service reference
            Dim wSVC As New CloudRM.CloudRMClient
            Dim success As Boolean = False
            wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
            wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                ' Partner, date and Tip go to PopulateTenderiZaRobno together with the company
                ' GUID. The returned DataSet replaces ds; if it is Nothing, the check below
                ' returns Nothing.
                ds = wSVC.PopulateTenderiZaRobno(gFirmaGUID, zaPartnera, naDan, Tip)
                wSVC.Close()
                success = True
            Catch ex As Exception
                ' Reports under a fixed label, not the reflected class and method names used by
                ' the other service methods in this class.
                Call GlobalServiceMessage("classRM-PopulateTenderi", ex.ToString)
            Finally
                If Not (success) Then
                    wSVC.Abort()
                End If
            End Try
        End If

        ' Only the first table is returned, and any further tables in the DataSet are dropped.
        ' Callers must handle Nothing, which comes back offline, on failure, or when the service
        ' sends no tables. An empty DataSet and a failed call look the same to the caller.
        If ds IsNot Nothing Then
            If ds.Tables.Count > 0 Then
                Return ds.Tables(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

End Class
