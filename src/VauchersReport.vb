''' <summary>
''' Vaucheri boravka (posjete) PossID: FrontDesk_VauchersPrint hotelskog servisa.
''' Kolone izvjestaja su kolone tabele koju servis vrati.
''' </summary>
Public Class VauchersReport

    ''' <summary>
    ''' The data is loaded and bound before the resource texts and subtitle are set, so a failed
    ''' service call still leaves the labels filled.
    ''' </summary>
    Sub New(ByVal PossID As Integer)
        InitializeComponent()
        DataBase(PossID)
        Resursi()
        txtPodnaslov.Text = gHotel_ObjekatNaziv
    End Sub

    Private Sub DataBase(ByVal PossID As Integer)
        Dim ds As DataSet = Nothing
        Dim bl As New LineWin.CloudHotel.CloudHotelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMessage As String = ""
        ' Any exception from the call is logged, and the method returns with the report left
        ' unbound.
        Try
            ds = bl.FrontDesk_VauchersPrint(gFirmaGUID, PossID, sMessage)
            bl.Close()
        Catch ex As Exception
            GlobalServiceMessage("VauchersReport-DataBase", ex.ToString)
            Exit Sub
        End Try
        ' A service message is shown only as a warning; the returned data is still bound below.
        If sMessage <> "" Then WarningMessage(sMessage)
        ' With no DataSet or no tables, nothing is bound and the report prints empty.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        KoloneTabele(ds.Tables(0), tblHeader, tblDetail)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName
    End Sub

    Private Sub Resursi()
        txtFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "Vaucher"
        txtCopyRight.Text = My.Application.Info.Copyright
        ' The printing user shows as first name plus surname initial, for example "Ana K."; the
        ' current time is appended only when the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
