''' <summary>
''' Knjiga gostiju za period: Dnevnik_KnjigaGostijuReport hotelskog servisa za OdDat - DoDat i vrstu
''' gostiju (0 domaci, 1 strani, 2 svi, RadioGroup u KnjigaGostijuForm). Kolone izvjestaja su
''' kolone tabele koju servis vrati.
''' </summary>
Public Class H_KnjigaGostijuReport

    Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short)
        InitializeComponent()
        ' Data is loaded before the captions are set; if loading fails, the report keeps its
        ' designer columns and has no data source.
        DataBase(OdDat, DoDat, Vrsta)
        Resursi()
        txtPodnaslov.Text = OdDat.ToShortDateString & " - " & DoDat.ToShortDateString
    End Sub

    Private Sub DataBase(ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short)
        ' Stays Nothing when the call throws; the exception path returns before any binding.
        Dim ds As DataSet = Nothing
        Dim bl As New LineWin.CloudHotel.CloudHotelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMessage As String = ""
        Try
            ds = bl.Dnevnik_KnjigaGostijuReport(gFirmaGUID, OdDat, DoDat, Vrsta, gLanguage, sMessage)
            bl.Close()
        Catch ex As Exception
            GlobalServiceMessage("H_KnjigaGostijuReport-DataBase", ex.ToString)
            Exit Sub
        End Try
        ' A service message is shown but does not stop binding when tables came back.
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        ' Header and detail tables are rebuilt from the first table, and only that table is bound.
        KoloneTabele(ds.Tables(0), tblHeader, tblDetail)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName
    End Sub

    Private Sub Resursi()
        txtFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "Knjiga gostiju"
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            ' The print time is appended only when the company option is set; the surname is cut
            ' to its first letter.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
