' Members of TouchPOSForm that its callers and its other pieces use but none declares.

Partial Public Class TouchPOSForm

    ''' <summary>True when the till is opened full-screen (POSKasaPuniEkran) rather than as an MDI child.</summary>
    Private mojPuniEkran As Boolean

    Public Sub New(ByVal PuniEkran As Boolean)
        mojPuniEkran = PuniEkran
    End Sub

    ''' <summary>Binds an empty bill to the grid: the columns of tblRMSta without its rows, as POSFormV3 does.</summary>
    Private Sub BindGridRacuna()
        GCRacun.DataSource = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
    End Sub

End Class
