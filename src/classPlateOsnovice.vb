''' <summary>
''' Calls the SolreRel service to list, save and delete entries of the bases code list for the
''' current firm (gFirmaGUID), and carries an ID property. Each shared method creates its own client
''' with the global auto-login credentials and the endpoint from Get_BL_Service_URI, makes one call,
''' closes the channel on success and aborts it on an exception. Non-blank service text in xMessage
''' is shown with WarningMessage and counts as failure.
''' </summary>
Public Class classPlateOsnovice
    Public Sub New()
    End Sub

    Private _ID As Integer

    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

#Region "Funkcije i metode za osnovice i dodatke Sifrarnik"
    Friend Shared Function PopulateGridSifrarnika() As DataTable
        Dim xValue As New DataTable("Osnovice")
        Dim xMessage As String = String.Empty
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' Only the first table of the returned DataSet is kept; if the call throws, the empty
            ' table named Osnovice created above is what gets returned.
            xValue = CPC.OsnoviceSifrarnik_PopulateGrid(gFirmaGUID, xMessage).Tables(0)
            CPC.Close()

            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            Else
                Dim xDR As DataRow

                For Each xDR In xValue.Rows
                    ' Fills TIP by using PLOS_TIP as an index into nizTipovaZaPlate, e.g. PLOS_TIP
                    ' 2 takes element 2; a value outside the array throws into the Catch and
                    ' leaves later rows without TIP.
                    xDR.Item("TIP") = nizTipovaZaPlate(CInt(xDR.Item("PLOS_TIP"))).ToString
                Next
            End If
        Catch ex As Exception
            ' Abort instead of Close, because a channel that faulted mid-call cannot be closed
            ' normally.
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateGridSifraranik", ex.ToString)
        End Try

        Return xValue
    End Function
    Friend Shared Function SnimiSifrarnik(ByVal dRow As DataRow, ByVal isNew As Boolean) As Integer
        Dim xDS As New DataSet("Osnovice")
        ' Drow_DS packs the single row into a DataSet for the call, replacing the empty one
        ' created above.
        xDS = Drow_DS(dRow, False)
        Dim retVal As Integer = -1
        Dim xMessage As String = String.Empty

        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            retVal = CPC.OsnoviceSifrarnik_Snimi(gFirmaGUID, xDS, isNew, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                ' A warning overrides the service's return value, so callers only need to test for
                ' -1.
                retVal = -1
                WarningMessage(xMessage)
            End If
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-SnimiSifraranik", ex.ToString)
        End Try

        Return retVal
    End Function
    Friend Shared Function BrisiIzSifrarnika(ByVal ID As Integer) As Boolean
        BrisiIzSifrarnika = False
        Dim xMessage As String = String.Empty

        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' This call returns its message directly instead of through an argument; blank text
            ' means the delete succeeded.
            xMessage = CPC.OsnoviceSifrarnik_Brisi(gFirmaGUID, ID)
            CPC.Close()

            If Not String.IsNullOrWhiteSpace(xMessage) Then
                BrisiIzSifrarnika = False
                ' The reply NE is not shown as sent; the text from LR(329, -1) is shown in its
                ' place, while any other reply is shown unchanged.
                If xMessage = "NE" Then
                    WarningMessage(LR(329, -1))
                Else
                    WarningMessage(xMessage)
                End If
            Else
                BrisiIzSifrarnika = True
            End If
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-BrisiIzSifraniraka", ex.ToString)
        End Try


    End Function

#End Region
#Region "Funkcije za radnička primanja"
    Friend Function SnimiUPlatama(xDT As DataTable) As Boolean

    End Function
#End Region

End Class
