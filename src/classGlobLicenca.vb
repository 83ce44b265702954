''' <summary>
''' Holds one set of license settings: a text identifier, a server string, a text value under
''' PSIFRA, a disk quota and a row of Short flags. Each property reads and writes its backing field
''' directly with no validation, so a later reader gets exactly what a caller assigned. The Short
''' flags start at 0, except CALU, POS, POS_APOTEKA, POS_RESTORAN and POS_PUMPA, which start at 1. A
''' fresh instance therefore reports those five as set before anything is assigned. IDisposable is
''' implemented, but disposal only records that it happened: no field is cleared or released, and
''' every property still works afterwards.
''' </summary>
Public Class classGlobLicenca
    Implements IDisposable
    ''' <summary>
    ''' Has no initializer, so this is Nothing, not an empty string, until MojaFirmaGuid is
    ''' assigned; callers comparing it should allow for that.
    ''' </summary>
    Private _MojaFirmaGuid    As String 'id instalirane firme uzima se iz login windowsa  
    Private _CRNALISTA        As Short = 0 'silver pack
    Private _FIN              As Short = 0 'modul finansije
    Private _ROBNO            As Short = 0 'modul robno poslovanje
    Private _PRO              As Short = 0 'modul aktivnosti
    ''' <summary>
    ''' Starts at 1 like the four POS fields below it, unlike the other Short flags, which start at
    ''' 0; a caller that never assigns it reads 1.
    ''' </summary>
    Private _CALU             As Short = 1 'modul kadrovska evidencija
    Private _POS              As Short = 1 'modul maloprodaja
    Private _POS_APOTEKA      As Short = 1 'modul apoteka
    Private _POS_RESTORAN     As Short = 1 'modul restoran maloprodaja
    Private _POS_PUMPA        As Short = 1 'modul pumpe
    Private _HOTEL            As Short = 0 'modul hotel
    Private _REAL             As Short = 0 'modul realestate
    Private _SERVISI          As Short = 0 'modul servisi sa projektima
    Private _BUILD            As Short = 0 'modul gradjevinarstvo
    Private _WEBSHOP          As Short = 0 'modul webshop
    Private _ELI              As Short = 0 'modul eli servisi vozila
    Private _EMI              As Short = 0 'modul emi
    Private _OLAP             As Short = 0 'modul MiniOlap
    Private _VRSTAFIRME       As Short = 0 'gastrohemija
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, and is read and written only through the URII
    ''' property.
    ''' </summary>
    Private _URI              As String = String.Empty 'server firme na kome se nalaze njene baze
    Private _MALL             As Short = 0 'napredni modul casino
    ''' <summary>
    ''' MODUL1 through MODUL5 are plain Short fields starting at 0, and nothing in this class reads
    ''' them.
    ''' </summary>
    Private _MODUL1           As Short = 0 'rezerve modula
    Private _MODUL2           As Short = 0 'rezerve modula
    Private _MODUL3           As Short = 0 'rezerve modula
    Private _MODUL4           As Short = 0 'rezerve modula
    Private _MODUL5           As Short = 0 'rezerve modula
    ''' <summary>
    ''' The only Integer setting; it starts at 10, and its setter accepts any value, including zero
    ''' or negatives.
    ''' </summary>
    Private _DISKKVOTA        As Integer = 10
    ''' <summary>
    ''' Empty by default, so reading PSIFRA on a fresh instance yields an empty string rather than
    ''' Nothing.
    ''' </summary>
    Private _PSIFRA As String = ""

#Region "Properties"

    ''' <summary>
    ''' Returns Nothing until a value is assigned, because the backing field has no initializer.
    ''' </summary>
    Public Property MojaFirmaGuid As String
        Get
            Return _MojaFirmaGuid
        End Get
        Set(value As String)
            _MojaFirmaGuid = value
        End Set
    End Property
    ''' <summary>
    ''' Like each Short property below, the setter stores any Short value as given; nothing here
    ''' limits it to 0 or 1.
    ''' </summary>
    Public Property CRNALISTA As Short
        Get
            Return _CRNALISTA
        End Get
        Set(value As Short)
            _CRNALISTA = value
        End Set
    End Property

    Public Property FIN As Short
        Get
            Return _FIN
        End Get
        Set(value As Short)
            _FIN = value
        End Set
    End Property

    Public Property ROBNO As Short
        Get
            Return _ROBNO
        End Get
        Set(value As Short)
            _ROBNO = value
        End Set
    End Property

    Public Property PRO As Short
        Get
            Return _PRO
        End Get
        Set(value As Short)
            _PRO = value
        End Set
    End Property

    Public Property CALU As Short
        Get
            Return _CALU
        End Get
        Set(value As Short)
            _CALU = value
        End Set
    End Property

    Public Property POS As Short
        Get
            Return _POS
        End Get
        Set(value As Short)
            _POS = value
        End Set
    End Property

    Public Property POS_APOTEKA As Short
        Get
            Return _POS_APOTEKA
        End Get
        Set(value As Short)
            _POS_APOTEKA = value
        End Set
    End Property

    Public Property POS_RESTORAN As Short
        Get
            Return _POS_RESTORAN
        End Get
        Set(value As Short)
            _POS_RESTORAN = value
        End Set
    End Property

    Public Property POS_PUMPA As Short
        Get
            Return _POS_PUMPA
        End Get
        Set(value As Short)
            _POS_PUMPA = value
        End Set
    End Property
    Public Property HOTEL As Short
        Get
            Return _HOTEL
        End Get
        Set(value As Short)
            _HOTEL = value
        End Set
    End Property

    Public Property REAL As Short
        Get
            Return _REAL
        End Get
        Set(value As Short)
            _REAL = value
        End Set
    End Property

    Public Property SERVISI As Short
        Get
            Return _SERVISI
        End Get
        Set(value As Short)
            _SERVISI = value
        End Set
    End Property

    Public Property BUILD As Short
        Get
            Return _BUILD
        End Get
        Set(value As Short)
            _BUILD = value
        End Set
    End Property

    Public Property WEBSHOP As Short
        Get
            Return _WEBSHOP
        End Get
        Set(value As Short)
            _WEBSHOP = value
        End Set
    End Property

    Public Property ELI As Short
        Get
            Return _ELI
        End Get
        Set(value As Short)
            _ELI = value
        End Set
    End Property

    Public Property EMI As Short
        Get
            Return _EMI
        End Get
        Set(value As Short)
            _EMI = value
        End Set
    End Property

    Public Property OLAP As Short
        Get
            Return _OLAP
        End Get
        Set(value As Short)
            _OLAP = value
        End Set
    End Property

    Public Property VRSTAFIRME As Short
        Get
            Return _VRSTAFIRME
        End Get
        Set(value As Short)
            _VRSTAFIRME = value
        End Set
    End Property
    ''' <summary>
    ''' The property is named URII while its backing field is _URI, so outside code must use URII.
    ''' </summary>
    Public Property URII As String
        Get
            Return _URI
        End Get
        Set(value As String)
            _URI = value
        End Set
    End Property

    Public Property MALL As Short
        Get
            Return _MALL
        End Get
        Set(value As Short)
            _MALL = value
        End Set
    End Property
    Public Property MODUL1 As Short
        Get
            Return _MODUL1
        End Get
        Set(value As Short)
            _MODUL1 = value
        End Set
    End Property

    Public Property MODUL2 As Short
        Get
            Return _MODUL2
        End Get
        Set(value As Short)
            _MODUL2 = value
        End Set
    End Property
    Public Property MODUL3 As Short
        Get
            Return _MODUL3
        End Get
        Set(value As Short)
            _MODUL3 = value
        End Set
    End Property
    Public Property MODUL4 As Short
        Get
            Return _MODUL4
        End Get
        Set(value As Short)
            _MODUL4 = value
        End Set
    End Property

    Public Property MODUL5 As Short
        Get
            Return _MODUL5
        End Get
        Set(value As Short)
            _MODUL5 = value
        End Set
    End Property

    Public Property DISKKVOTA As Integer
        Get
            Return _DISKKVOTA
        End Get
        Set(value As Integer)
            _DISKKVOTA = value
        End Set
    End Property
    Public Property PSIFRA As String
        Get
            Return _PSIFRA
        End Get
        Set(value As String)
            _PSIFRA = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' The disposing branch is empty, so this call frees nothing and only marks the instance as
    ''' disposed.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Guards against repeated calls; on a second Dispose the empty branch is skipped.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Assigned outside the guard, so it runs on every call; the outcome is the same each time
        ' because the value only ever becomes True.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Tells the runtime not to run a finalizer for this instance; the class declares no
        ' Finalize method, so the effect is nil here.
        GC.SuppressFinalize(Me)
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' False until the first Dispose call; no property checks it, so getters and setters keep
    ''' working after disposal.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable

#End Region

End Class
