''' <summary>
''' Service contracts (ugovori o djelu) through SolreRel: saving a contract row and the list of
''' contracts for the payment orders, as classPlateSTA does for the payroll lines.
''' </summary>
Public Class classUgovoriOD

    Private Shared Function Klijent() As SolreRel.SolreRelClient
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Return CPC
    End Function

    ''' <summary>
    ''' Saves the contract row and returns its id from the service; -1 when the save fails or the
    ''' service answers with a message (which is shown).
    ''' </summary>
    Friend Shared Function Snimi(ByVal dRow As DataRow, ByVal isNew As Boolean) As Integer
        Dim ID As Integer = -1
        Dim xMessage As String = String.Empty
        Dim CPC As SolreRel.SolreRelClient = Klijent()
        Try
            ID = CPC.UgovoriOD_Snimi(gFirmaGUID, Drow_DS(dRow, False), isNew, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
                ID = -1
            End If
        Catch ex As Exception
            CPC.Abort()
            ID = -1
            GlobalServiceMessage("classUgovoriOD-Snimi", ex.ToString)
        End Try
        Return ID
    End Function

    ''' <summary>The contracts for the payment-order form, table 0; filter 1, as the form asks classPlateZAG.PopulateGridZag for its payroll list.</summary>
    Friend Shared Function PopulateGridVirmana() As DataTable
        Dim dt As New DataTable
        Dim CPC As SolreRel.SolreRelClient = Klijent()
        Try
            Dim ds As DataSet = CPC.UgovoriOD_PopulateGridVirmana(gFirmaGUID, 1)
            CPC.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classUgovoriOD-PopulateGridVirmana", ex.ToString)
        End Try
        Return dt
    End Function

End Class
