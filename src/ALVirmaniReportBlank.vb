Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa izabranih virmana (niz VI_VIRMANID odvojen zarezima) kroz CloudAlati Virmani_Print na
''' prazan (predstampani) obrazac: svaki virman na svojoj strani, samo vrijednosti polja, bez
''' naziva polja i zaglavlja firme.
''' </summary>
Public Class ALVirmaniReportBlank
    Inherits ALVirmaniReport

    Public Sub New(ByVal NizVirmana As String)
        MyBase.New(NizVirmana, False)
    End Sub

End Class
