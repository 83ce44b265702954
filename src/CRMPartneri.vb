''' <summary>
''' Three plain data classes, CRMPartneri, CRMLista and CRMKretanje, each storing values in private
''' backing fields exposed through read/write properties with no validation, conversion or logic.
''' Every setter stores its value unchanged and every getter returns it as stored. Because none of
''' the classes has a constructor, all values start at their .NET defaults: Nothing for strings, 0.0
''' for Doubles and Date.MinValue for dates. Whoever fills these objects is responsible for
''' consistency between related fields, such as the two coordinate pairs and the two times in
''' CRMLista.
''' </summary>
Public Class CRMPartneri
    Private _Partner As String
    Private _PartnerNaziv As String
    Private _Adresa As String
    Private _Tel As String
    Private _Centrala As String
    ''' <summary>
    ''' Lat and Lon default to 0.0, which is itself a valid coordinate, so an object whose
    ''' coordinates were never set cannot be told apart from one located at latitude 0, longitude 0.
    ''' </summary>
    Private _Lat As Double
    Private _Lon As Double


    ''' <summary>
    ''' A plain pass-through property like every other one in these classes: no trimming, null check
    ''' or format check is applied.
    ''' </summary>
    Public Property Partner() As String
        Get
            Return Me._Partner
        End Get
        Set(ByVal value As String)
            Me._Partner = value
        End Set
    End Property
    Public Property PartnerNaziv() As String
        Get
            Return Me._PartnerNaziv
        End Get
        Set(ByVal value As String)
            Me._PartnerNaziv = value
        End Set
    End Property
    Public Property Adresa() As String
        Get
            Return Me._Adresa
        End Get
        Set(ByVal value As String)
            Me._Adresa = value
        End Set
    End Property
    Public Property Tel() As String
        Get
            Return Me._Tel
        End Get
        Set(ByVal value As String)
            Me._Tel = value
        End Set
    End Property
    Public Property Centrala() As String
        Get
            Return Me._Centrala
        End Get
        Set(ByVal value As String)
            Me._Centrala = value
        End Set
    End Property
    Public Property Lat() As Double
        Get
            Return Me._Lat
        End Get
        Set(ByVal value As Double)
            Me._Lat = value
        End Set
    End Property
    Public Property Lon() As Double
        Get
            Return Me._Lon
        End Get
        Set(ByVal value As Double)
            Me._Lon = value
        End Set
    End Property
End Class
''' <summary>
''' Like CRMPartneri, it carries Partner and PartnerNaziv as independent strings. Nothing links an
''' instance to a CRMPartneri object apart from equal values.
''' </summary>
Public Class CRMLista
    Private _Partner As String
    Private _PartnerNaziv As String
    Private _VrstaCRM As String
    Private _Napomena As String
    Private _Odgovor As String
    ''' <summary>
    ''' VrijemeOd and VrijemeDo are stored independently. The class does not enforce any ordering
    ''' between them, and either may remain Date.MinValue.
    ''' </summary>
    Private _VrijemeOd As Date
    Private _VrijemeDo As Date
    ''' <summary>
    ''' Lat/Lon and P_Lat/P_Lon are two separate coordinate pairs. The class never compares or
    ''' combines them.
    ''' </summary>
    Private _Lat As Double
    Private _Lon As Double
    Private _P_Lat As Double
    Private _P_Lon As Double
    ''' <summary>
    ''' Udaljenost is a String rather than a number, so the units and formatting of any distance are
    ''' whatever the caller writes. Nothing here computes it from the coordinate pairs.
    ''' </summary>
    Private _Udaljenost As String
    ''' <summary>
    ''' KreiraniDokument is stored as free text with no format imposed.
    ''' </summary>
    Private _KreiraniDokument As String


    Public Property Partner() As String
        Get
            Return Me._Partner
        End Get
        Set(ByVal value As String)
            Me._Partner = value
        End Set
    End Property
    Public Property PartnerNaziv() As String
        Get
            Return Me._PartnerNaziv
        End Get
        Set(ByVal value As String)
            Me._PartnerNaziv = value
        End Set
    End Property
    Public Property VrstaCRM() As String
        Get
            Return Me._VrstaCRM
        End Get
        Set(ByVal value As String)
            Me._VrstaCRM = value
        End Set
    End Property
    Public Property Napomena() As String
        Get
            Return Me._Napomena
        End Get
        Set(ByVal value As String)
            Me._Napomena = value
        End Set
    End Property
    Public Property Odgovor() As String
        Get
            Return Me._Odgovor
        End Get
        Set(ByVal value As String)
            Me._Odgovor = value
        End Set
    End Property
    Public Property VrijemeOd() As Date
        Get
            Return Me._VrijemeOd
        End Get
        Set(ByVal value As Date)
            Me._VrijemeOd = value
        End Set
    End Property
    Public Property VrijemeDo() As Date
        Get
            Return Me._VrijemeDo
        End Get
        Set(ByVal value As Date)
            Me._VrijemeDo = value
        End Set
    End Property
    Public Property Lat() As Double
        Get
            Return Me._Lat
        End Get
        Set(ByVal value As Double)
            Me._Lat = value
        End Set
    End Property
    Public Property Lon() As Double
        Get
            Return Me._Lon
        End Get
        Set(ByVal value As Double)
            Me._Lon = value
        End Set
    End Property
    Public Property P_Lat() As Double
        Get
            Return Me._P_Lat
        End Get
        Set(ByVal value As Double)
            Me._P_Lat = value
        End Set
    End Property
    Public Property P_Lon() As Double
        Get
            Return Me._P_Lon
        End Get
        Set(ByVal value As Double)
            Me._P_Lon = value
        End Set
    End Property
    Public Property Udaljenost() As String
        Get
            Return Me._Udaljenost
        End Get
        Set(ByVal value As String)
            Me._Udaljenost = value
        End Set
    End Property
    Public Property KreiraniDokument() As String
        Get
            Return Me._KreiraniDokument
        End Get
        Set(ByVal value As String)
            Me._KreiraniDokument = value
        End Set
    End Property
End Class
''' <summary>
''' CRMKretanje holds a single time-stamped position tied to a partner and an address, with the same
''' unvalidated pass-through properties.
''' </summary>
Public Class CRMKretanje
    Private _Partner As String
    Private _Adresa As String
    Private _Lat As Double
    Private _Lon As Double
    ''' <summary>
    ''' Vrijeme is Date.MinValue until set, so callers sorting or filtering by time will see unset
    ''' entries as the earliest.
    ''' </summary>
    Private _Vrijeme As Date


    Public Property Partner() As String
        Get
            Return Me._Partner
        End Get
        Set(ByVal value As String)
            Me._Partner = value
        End Set
    End Property
    Public Property Adresa() As String
        Get
            Return Me._Adresa
        End Get
        Set(ByVal value As String)
            Me._Adresa = value
        End Set
    End Property
    Public Property Lat() As Double
        Get
            Return Me._Lat
        End Get
        Set(ByVal value As Double)
            Me._Lat = value
        End Set
    End Property
    Public Property Lon() As Double
        Get
            Return Me._Lon
        End Get
        Set(ByVal value As Double)
            Me._Lon = value
        End Set
    End Property
    Public Property Vrijeme() As Date
        Get
            Return Me._Vrijeme
        End Get
        Set(ByVal value As Date)
            Me._Vrijeme = value
        End Set
    End Property
End Class
