' Members of KalkulacijeForm that its other pieces use but none declares.

Partial Public Class KalkulacijeForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>The costing whose dependent costs are loaded.</summary>
    Friend Class PopulateGridZavTroskoviOffInsertData
        Friend ZagID As Integer
    End Class

    ''' <summary>
    ''' What the dependent-costs thread needs: the costing (DataID) and the classRMZag bound to
    ''' this form, whose PopulateZavisneTroskoveKalk_Pri hands the costs to PopulateGridZavisnihCallback.
    ''' </summary>
    Friend Class PopulateGridZavTroskoviOffData
        Friend DataID As PopulateGridZavTroskoviOffInsertData
        Friend DataClassPomocni As classRMZag

        Friend Sub ImplementationGridZavisnihTroskova()
            DataClassPomocni.PopulateZavisneTroskoveKalk_Pri(DataID.ZagID)
        End Sub
    End Class

End Class
