' Lets callers configure and query the form through properties: FilterSkladista, VrstaSkladista
' and the two callbacks are write-only, while PosiljalacVrijednost, SifraAkoJeIma and
' JeNeaktivnaUCjenovniku can be both set and read back; every accessor only stores or returns its
' backing field, without validation.
Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents, so methods of this class can handle its events through Handles clauses.
    ''' </summary>
    Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection

    ''' <summary>
    ''' Write-only: callers cannot read the value back through this property.
    ''' </summary>
    Public WriteOnly Property FilterSkladista As Short
        Set(ByVal value As Short)
            _FilterSkladista = value
        End Set
    End Property
    Public Property PosiljalacVrijednost() As String
        Get
            Return _PosiljalacVrijednost
        End Get
        Set(ByVal value As String)
            _PosiljalacVrijednost = value
        End Set
    End Property
    Public WriteOnly Property VrstaSkladista As Byte
        Set(ByVal value As Byte)
            _VrstaSkladista = value
        End Set
    End Property
    Public Property SifraAkoJeIma() As String
        Get
            Return _SifraAkoJeIma
        End Get
        Set(ByVal value As String)
            _SifraAkoJeIma = value
        End Set
    End Property
    Public Property JeNeaktivnaUCjenovniku() As Boolean
        Get
            Return _JeNeaktivnaUCjenovniku
        End Get
        Set(ByVal value As Boolean)
            _JeNeaktivnaUCjenovniku = value
        End Set
    End Property
    ''' <summary>
    ''' Setting this replaces any delegate stored earlier; the same holds for
    ''' SetArtikalPuniCallBack.
    ''' </summary>
    Public WriteOnly Property SetArtikalCallBack() As SetArtikalDelegat
        Set(ByVal value As SetArtikalDelegat)
            _SetArtikalCallBack = value
        End Set
    End Property
    Public WriteOnly Property SetArtikalPuniCallBack() As SetArtikalPuniDelegat
        Set(ByVal value As SetArtikalPuniDelegat)
            _SetArtikalPuniCallBack = value
        End Set
    End Property
End Class
