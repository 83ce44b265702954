' Members of classSCHSta that its callers use but it does not declare.

Partial Public Class classSCHSta

    ''' <summary>
    ''' The price recalculation of an invoice line (see classRMSta.PreracunFaktSta): the schedule
    ''' line has the same price and value fields, so they go through a classRMSta and come back.
    ''' </summary>
    Public Sub PreracunFaktSta(ByVal Polje As String, ByVal VrstaSkladista As VrsteSkladista, ByRef IzlaznaCijenaVPC As Decimal, ByRef IzlaznaCijenaMPC As Decimal)
        Using sta As New classRMSta
            PrepisiIstoimenaSvojstva(Me, sta)
            sta.PreracunFaktSta(Polje, VrstaSkladista, IzlaznaCijenaVPC, IzlaznaCijenaMPC)
            PrepisiIstoimenaSvojstva(sta, Me)
        End Using
    End Sub

End Class
