''' <summary>
''' The sales and stock of an article over a period (CjenDobavBeldeliaForm): what the form hands to
''' the background thread; classServisiRM then calls the form back.
''' </summary>
Friend Class PunjenjeProdajeStanja
    Friend myZaSifru As String
    Friend moj_d1 As Date
    Friend moj_d2 As Date
    Friend myClassServisiRM As classServisiRM

    Friend Sub Puni()
        myClassServisiRM.PopulateGridProdaje_i_Stanja(myZaSifru, moj_d1, moj_d2)
    End Sub
End Class
