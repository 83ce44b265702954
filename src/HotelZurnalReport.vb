''' <summary>
''' Zurnal hotelskog objekta gHotel_ObjekatID za dan: Zurnal_Print za Datum i izvor (SourceID -1 cijeli
''' zurnal, 0 boravci, 1 maloprodaja, 2 Extra, 3 blagajna; HotelZurnalForm.PrintajZurnal). Kolone
''' izvjestaja su kolone tabele koju servis vrati.
''' </summary>
Public Class HotelZurnalReport

    Sub New(ByVal Datum As Date, ByVal Source As Integer)
        InitializeComponent()
        ' Binding happens before the captions are set; if the call fails, the report stays unbound
        ' but still gets its header texts.
        DataBase(Datum, Source)
        Resursi()
        ' The subtitle is the front desk's name followed by the journal day.
        txtPodnaslov.Text = gHotel_ObjekatNaziv & " - " & Datum.ToShortDateString
    End Sub

    Private Sub DataBase(ByVal Datum As Date, ByVal Source As Integer)
        Dim ds As DataSet = Nothing
        Dim bl As New LineWin.CloudHotel.CloudHotelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMessage As String = ""
        Try
            ds = bl.Zurnal_Print(gFirmaGUID, Datum, gHotel_ObjekatID, Source, sMessage)
            bl.Close()
        Catch ex As Exception
            GlobalServiceMessage("HotelZurnalReport-DataBase", ex.ToString)
            Exit Sub
        End Try
        ' A service message is shown, but binding still continues when tables came back.
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        ' Only the first table shapes the layout and becomes the DataMember.
        KoloneTabele(ds.Tables(0), tblHeader, tblDetail)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName
    End Sub

    Private Sub Resursi()
        txtFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "Zurnal"
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
