' Members of RMLabeleUpitnaForm that its callers set but none of its pieces declares.

Partial Public Class RMLabeleUpitnaForm

    ''' <summary>The trade-book mark (RMZ_TKM) of the document whose labels are printed, as the caller passes it.</summary>
    Friend myTKM As String

End Class
