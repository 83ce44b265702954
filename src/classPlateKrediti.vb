''' <summary>
''' Holds one row of PLO_ and KR_ fields and wraps the SolreRel service operations for the Krediti
''' list: loading the grid, saving one row and deleting a row by ID. Each shared function creates
''' its own SolreRelClient with the global login and the endpoint from Get_BL_Service_URI, makes one
''' call scoped by gFirmaGUID, and then closes the client, or aborts it if the call throws. Error
''' text from the service is shown through WarningMessage and turns the result into -1 or False,
''' while exceptions are reported through GlobalServiceMessage. No state is kept between calls, so
''' they can be made in any order.
''' </summary>
Public Class classPlateKrediti

    Public Property PLO_ID As Int32
    Public Property PLS_ID As Int32
    Public Property PLO_KREDITID As Int32
    Public Property PLO_PARTNERID As String
    Public Property PLO_POZIVNABROJ As String
    Public Property PLO_OPIS As String
    Public Property PLO_POCETNOSTANJE As Decimal
    Public Property PLO_IZNOSRATE As Decimal

    'dodatne u _PartneriKrediti
    Public Property KR_KREDITORID As String
    Public Property KR_KAOPOSTOTAK As Boolean
    Public Property KR_DODAJESENAPOCETNO As Boolean
    Public Property KR_AKTIVNO As Boolean


    Public Sub New()
    End Sub
    Public Sub New(iID As Int32)
        PLO_ID = iID
        Load()
    End Sub

    Private Sub Load()
    End Sub
    Friend Shared Function PopulateGridSifrarnika() As DataTable
        Dim xDT As New DataTable("Krediti")

        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' If the call throws, the empty "Krediti" table created above is returned, so a grid
            ' bound to it shows no rows instead of failing on Nothing.
            xDT = dc.KreditiSIfrarnik_PopulateGrid(gFirmaGUID, sErrOutput).Tables(0)
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then WarningMessage(sErrOutput)
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateGridSif", ex.ToString())
        End Try

        Return xDT
    End Function
    Friend Shared Function SnimiSifrarnik(dRow As DataRow, isNew As Boolean) As Int32
        Dim xDS As New DataSet("Krediti")

        ' The DataSet sent to the service is the one Drow_DS builds from dRow, not the empty
        ' "Krediti" set created just above.
        xDS = Drow_DS(dRow, False)

        Dim RetVal As Int32 = -1
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' The service's return value is kept unless the service also sends error text, in
            ' which case it is replaced by -1. An exception leaves the initial -1.
            RetVal = dc.KreditiSifrarnik_Snimi(gFirmaGUID, xDS, isNew, sErrOutput)
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                RetVal = -1
                WarningMessage(sErrOutput)
            End If
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-SnimiKrediti", ex.ToString())
        End Try

        Return RetVal
    End Function

    Friend Shared Function BrisiIzSifrarnika(ID As Int32) As Boolean
        Dim RetVal As Boolean = False
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' In this operation the reply string itself is the error channel: an empty or
            ' whitespace reply means success and gives True.
            sErrOutput = dc.KreditiSifrarnik_Brisi(gFirmaGUID, ID)

            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                RetVal = False
                ' The exact reply "NE" is replaced by the message LR(329, -1). Any other text is
                ' shown as it is, and either case returns False.
                If sErrOutput = "NE" Then
                    WarningMessage(LR(329, -1))
                Else
                    WarningMessage(sErrOutput)
                End If
            Else
                RetVal = True
            End If
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-KreditiBrisi", ex.ToString())
        End Try
        Return RetVal
    End Function

    Friend Function SnimiUPlatama(xDT As DataTable) As Boolean

    End Function

End Class
