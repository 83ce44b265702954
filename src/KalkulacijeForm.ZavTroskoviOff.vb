Partial Public Class KalkulacijeForm

    ''' <summary>The calculation whose dependent costs are loaded.</summary>
    Friend Class PopulateGridZavTroskoviOffInsertData
        Friend ZagID As Integer
    End Class

    ''' <summary>Loads a calculation's dependent costs on a thread; classRMZag calls the form back.</summary>
    Friend Class PopulateGridZavTroskoviOffData
        Friend DataID As PopulateGridZavTroskoviOffInsertData
        Friend DataClassPomocni As classRMZag

        Friend Sub ImplementationGridZavisnihTroskova()
            DataClassPomocni.PopulateZavisneTroskoveKalk_Pri(DataID.ZagID)
        End Sub
    End Class

End Class
