''' <summary>
''' Holds one record as eighteen numbered get/set properties, P01 to P18, each backed by its own
''' private field, together with Friend methods that take a header Guid, an Integer id, an item Guid
''' or a DataTable. It also carries the standard IDisposable pattern. colZavisniTroskovi stores
''' instances of this class in a Collection keyed by Guid, so the record's properties are read from
''' there. The two Dispose methods share the disposedValue flag, so repeated disposal only sets the
''' flag again.
''' </summary>
Public Class classZavisniTroskovi
    Implements IDisposable
#Region "Constructor & Destructor"

    Public Sub New()


    End Sub

    ''' <summary>
    ''' The check on disposedValue comes before the flag is set, so only the first call enters the
    ''' branch. disposing is True when called from the public Dispose and False when called from a
    ''' finalizer.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If


        End If
        Me.disposedValue = True
    End Sub
    ''' <summary>
    ''' Runs the shared logic with disposing True, then tells the runtime not to run a finalizer for
    ''' this object, since cleanup has already happened.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

#Region "Member Variables"
    ''' <summary>
    ''' These are the backing fields, one per property. Until they are set, the Integer and Short
    ''' fields are 0, the Decimal fields are 0, the date is DateTime.MinValue and the strings are
    ''' Nothing.
    ''' </summary>
    Private _KZ_ID As Integer
    Private _ZAG_ID As Integer
    Private _KZ_TRO_ID As Integer
    Private _KZ_DOBAVLJAC As String
    Private _KZ_KontoDobavljaca As String
    Private _KZ_DOK As String
    Private _KZ_DATDOK As DateTime
    Private _KZ_PDVKnjiga As Short
    Private _KZ_KONTOOSNOVICA As String
    Private _KZ_OSNOVICA As Decimal
    Private _KZ_KONTOPDV As String
    Private _KZ_PDV As Decimal
    Private _KZ_VD As Short

    ''' <summary>
    ''' The names of these text fields end in NAZIV. Nothing in this class derives them from the
    ''' fields above, so whoever fills a record must set them separately and keep them consistent.
    ''' </summary>
    Private _KZ_DOBAVLJACNAZIV As String
    Private _KZ_TROSAKNAZIV As String
    Private _KZ_KONTODOBAVLJACANAZIV As String
    Private _KZ_KONTOOSNOVICANAZIV As String
    Private _KZ_KONTOPDVNAZIV As String


#End Region

#Region "Properties"
    ''' <summary>
    ''' Each property below only returns or stores its field, with no range, null or format check.
    ''' The number in each name fixes its order, from P01 to P18.
    ''' </summary>
    Public Property P01KZ_ID() As Integer
        Get
            Return _KZ_ID
        End Get
        Set(ByVal Value As Integer)
            _KZ_ID = Value
        End Set
    End Property
    Public Property P02ZAG_ID() As Integer
        Get
            Return _ZAG_ID
        End Get
        Set(ByVal Value As Integer)
            _ZAG_ID = Value
        End Set
    End Property
    Public Property P03KZ_TRO_ID() As Integer
        Get
            Return _KZ_TRO_ID
        End Get
        Set(ByVal Value As Integer)
            _KZ_TRO_ID = Value
        End Set
    End Property
    Public Property P04KZ_DOBAVLJAC() As String
        Get
            Return _KZ_DOBAVLJAC
        End Get
        Set(ByVal Value As String)
            _KZ_DOBAVLJAC = Value
        End Set
    End Property
    Public Property P05KZ_KontoDobavljaca() As String
        Get
            Return _KZ_KontoDobavljaca
        End Get
        Set(ByVal Value As String)
            _KZ_KontoDobavljaca = Value
        End Set
    End Property
    Public Property P06KZ_DOK() As String
        Get
            Return _KZ_DOK
        End Get
        Set(ByVal Value As String)
            _KZ_DOK = Value
        End Set
    End Property
    Public Property P07KZ_DATDOK() As DateTime
        Get
            Return _KZ_DATDOK
        End Get
        Set(ByVal Value As DateTime)
            _KZ_DATDOK = Value
        End Set
    End Property
    Public Property P08KZ_PDVKnjiga() As Short
        Get
            Return _KZ_PDVKnjiga
        End Get
        Set(ByVal Value As Short)
            _KZ_PDVKnjiga = Value
        End Set
    End Property
    Public Property P09KZ_KONTOOSNOVICA() As String
        Get
            Return _KZ_KONTOOSNOVICA
        End Get
        Set(ByVal Value As String)
            _KZ_KONTOOSNOVICA = Value
        End Set
    End Property
    ''' <summary>
    ''' Amounts are Decimal, which holds base-10 values exactly, so 0.1D + 0.2D equals 0.3D, unlike
    ''' Double.
    ''' </summary>
    Public Property P10KZ_OSNOVICA() As Decimal
        Get
            Return _KZ_OSNOVICA
        End Get
        Set(ByVal Value As Decimal)
            _KZ_OSNOVICA = Value
        End Set
    End Property
    Public Property P11KZ_KONTOPDV() As String
        Get
            Return _KZ_KONTOPDV
        End Get
        Set(ByVal Value As String)
            _KZ_KONTOPDV = Value
        End Set
    End Property
    Public Property P12KZ_PDV() As Decimal
        Get
            Return _KZ_PDV
        End Get
        Set(ByVal Value As Decimal)
            _KZ_PDV = Value
        End Set
    End Property
    Public Property P13KZ_VD() As Short
        Get
            Return _KZ_VD
        End Get
        Set(ByVal Value As Short)
            _KZ_VD = Value
        End Set
    End Property
    Public Property P14KZ_DOBAVLJACNAZIV() As String
        Get
            Return _KZ_DOBAVLJACNAZIV
        End Get
        Set(ByVal Value As String)
            _KZ_DOBAVLJACNAZIV = Value
        End Set
    End Property
    Public Property P15KZ_TROSAKNAZIV() As String
        Get
            Return _KZ_TROSAKNAZIV
        End Get
        Set(ByVal Value As String)
            _KZ_TROSAKNAZIV = Value
        End Set
    End Property
    Public Property P16KZ_KONTODOBAVLJACANAZIV() As String
        Get
            Return _KZ_KONTODOBAVLJACANAZIV
        End Get
        Set(ByVal Value As String)
            _KZ_KONTODOBAVLJACANAZIV = Value
        End Set
    End Property
    Public Property P17KZ_KONTOOSNOVICANAZIV() As String
        Get
            Return _KZ_KONTOOSNOVICANAZIV
        End Get
        Set(ByVal Value As String)

            _KZ_KONTOOSNOVICANAZIV = Value
        End Set
    End Property
    Public Property P18KZ_KONTOPDVNAZIV() As String
        Get
            Return _KZ_KONTOPDVNAZIV
        End Get
        Set(ByVal Value As String)

            _KZ_KONTOPDVNAZIV = Value
        End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Shared, so callers need no instance. It returns a new DataTable named Zavisni with no
    ''' columns and no rows, whatever zagID is passed.
    ''' </summary>
    Friend Shared Function PopulategridZavisnihTroskova(ByVal zagID As Guid) As DataTable


        Dim dtZavisni As New DataTable("Zavisni")


        Return dtZavisni
    End Function

    ''' <summary>
    ''' Takes an Integer id, the same type as P03KZ_TRO_ID, while the other methods in this region
    ''' take Guids.
    ''' </summary>
    Friend Sub LoadZavisniTrosakLINQ(ByVal trosakID As Integer)

        Dim dtZavisniTrosak As New DataTable("ZavisniTrosak")

    End Sub

    ''' <summary>
    ''' Overloaded by argument list: this form takes a table, a document Guid and a VrsteDokumenata
    ''' value, and the other takes a single item Guid.
    ''' </summary>
    Friend Sub Snimi(ByVal dtZav As DataTable, ByVal zaDokID As Guid, ByVal vrstaDok As VrsteDokumenata)

    End Sub
    Friend Sub Snimi(ByVal stavkaID As Guid)


    End Sub


#End Region


#Region " IDisposable Support "
    ''' <summary>
    ''' Shared by both Dispose methods; it stays False until the first call to Dispose.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

#End Region

End Class
