' Members of PartneriForm that its callers and its other pieces use but none declares.

Partial Public Class PartneriForm

    ''' <summary>How the list is opened: from the menu, as a picker for another screen, or for employees.</summary>
    Public Enum PoziviPartnerForm
        Meni = 0
        FormaPoziv = 1
        Radnici = 2
    End Enum

    ''' <summary>The way this list was opened (a PoziviPartnerForm value; callers pass 0, 1 or 2).</summary>
    Private mojPoziv As PoziviPartnerForm

    Public Sub New(ByVal Poziv As Integer)
        InitializeComponent()
        mojPoziv = CType(Poziv, PoziviPartnerForm)
    End Sub

    ''' <summary>The text of the caller's field: the code (or name) to find in the list.</summary>
    Public Property PosiljalacVrijednost() As String
        Get
            Return _PosiljalacVrijednost
        End Get
        Set(ByVal value As String)
            _PosiljalacVrijednost = value
        End Set
    End Property

    Public WriteOnly Property SetPartnerCallBack() As SetPartnerDelegat
        Set(ByVal value As SetPartnerDelegat)
            _SetPartnerCallBack = value
        End Set
    End Property

    Public WriteOnly Property SetPartnerPuniCallBack() As SetPartnerPuniDelegat
        Set(ByVal value As SetPartnerPuniDelegat)
            _SetPartnerPuniCallBack = value
        End Set
    End Property

    Public WriteOnly Property SetPrimalacCallBack() As SetPrimalacOpisDelegat
        Set(ByVal value As SetPrimalacOpisDelegat)
            _SetPrimalacCallBack = value
        End Set
    End Property

End Class
