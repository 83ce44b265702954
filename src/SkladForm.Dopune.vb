' Members of SkladForm that its callers use but none of its pieces declares.

Partial Public Class SkladForm

    ''' <summary>The kind of warehouse the list shows (1 wholesale, 2 retail, 3 production), set by the menu before Show.</summary>
    Public Property VrstaSkladista() As Short
        Get
            Return _vrstaSkladista
        End Get
        Set(ByVal value As Short)
            _vrstaSkladista = value
        End Set
    End Property

End Class
