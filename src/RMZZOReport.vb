''' <summary>
''' ZZO izvjestaj za period i niz skladista: isti izvjestaj kao RMFZOReport, nad ZZO_Report.
''' </summary>
Public Class RMZZOReport
    Inherits RMFZOReport

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String)
        MyBase.New(OdDat, DoDat, NizSkladista, True)
    End Sub
End Class
