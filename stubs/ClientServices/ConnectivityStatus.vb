' Stand-in for System.Web.ClientServices.ConnectivityStatus (System.Web.Extensions), whose members
' Mono declares but does not implement (they throw NotImplementedException). Only the member that
' LineWin calls is present.

Namespace System.Web.ClientServices

    ''' <summary>
    ''' Whether the client application works offline. Nothing in the program sets it, so it stays
    ''' online (False), as a machine on which nobody switched the application offline is.
    ''' </summary>
    Public NotInheritable Class ConnectivityStatus
        Private Sub New()
        End Sub

        Public Shared Property IsOffline As Boolean
    End Class

End Namespace
