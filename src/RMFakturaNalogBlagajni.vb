''' <summary>
''' Fills a printable form for one document in the constructor. It fetches the document's dataset
''' from the CloudRMServisi2 service by company GUID and ZagID, then builds the document number from
''' the first row. It fills the header from the warehouse given by SkladID, sets localized captions
''' through LR, and copies the first table into the report dataset as "Faktura". Any service error
''' shows a message and returns early, leaving the form unfilled.
''' </summary>
Public Class RMFakturaNalogBlagajni

    Sub New(ByVal ZagID As Integer, ByVal SkladID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' DECLARE PARAMETAR
        Dim error_msg As String = ""
        Dim loop1 As Integer = 0
        Dim Ds1 As New DataSet("RmIzvjestaji1")

        'Get Web Service reference
        Dim WebServis As New LineWin.CloudRMServisi2.CloudRMServisi2Client
        'Get WebService settings
        WebServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WebServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        WebServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Try
            'Get web service object
            Ds1 = WebServis.PrintFaktura_NalogBlagajni(gFirmaGUID, ZagID, error_msg)
            ' A non-empty error_msg means the call failed, so Abort drops the channel instead of
            ' closing it.
            If error_msg <> "" Then
                WebServis.Abort()
                GlobalServiceMessage("RMFakturaNalogBlagajni", error_msg)
                Exit Sub
            End If
            'Close web service 
            WebServis.Close()
        Catch webexc As Net.WebException
            WebServis.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch exc As Exception
            WebServis.Abort()
            GlobalServiceMessage("RMFakturaNalogBlagajni", exc.ToString)
            Exit Sub
        End Try


        ' dataset parametar
        lbnBroj.Text = ""

        ' Only row 0 builds the number: DOK 15, a DATDOK in year Y and SkladID 3 give
        ' "U-BLAG-15/Y-3". With no rows the label stays empty.
        For loop1 = 0 To Ds1.Tables.Item(0).Rows.Count - 1
            If loop1 = 0 Then
                lbnBroj.Text = "U-BLAG-" & Ds1.Tables.Item(0).Rows(loop1).Item("DOK") & "/" & Year(Ds1.Tables.Item(0).Rows(loop1).Item("DATDOK")) & "-" & SkladID
            End If
        Next loop1

        'Firma informacije
        Dim sklad As New classSklad(SkladID)
        ' The header is filled only for a warehouse in use. PIB comes from the company, not from
        ' the warehouse.
        If sklad.SKH_InUse = True Then
            lblFirmaNaziv.Text = sklad.SKH_Naziv
            lblFirmaAdresa.Text = sklad.SKH_Adresa
            lblFirmaZipGrad.Text = sklad.SKH_ZIP & " " & sklad.SKH_GradIme
            lblFirmaTel.Text = "Tel:" & sklad.SKH_Telefon
            lblFirmaEMail.Text = sklad.SKH_Email
            lblFirmaWWW.Text = sklad.SKH_WWW
            lblFirmaJIB.Text = sklad.SKH_JIB
            lblFirmaSud.Text = sklad.SKH_SUD
            lblFirmaPIB.Text = GetFirma.PIB
        End If
        sklad.Dispose()

        'TEKSTOVI RESURSI
        lblDOK.Text = LR(1686)
        lblDok2.Text = LR(223)
        lblKupac.Text = LR(495)
        lblAdresa.Text = LR(272)
        lblGrad.Text = LR(252)
        lblDrzava.Text = LR(218)
        lblIznos.Text = LR(709) & " (KM)"
        lblUkupno.Text = LR(557) & ":"
        lblPotpis1.Text = LR(1039)
        lblPotpis2.Text = LR(1685)
        lblPotpis3.Text = LR(1694)
        lblPotpis4.Text = LR(2987)
        lblBroj.Text = LR(369) & ":"
        lblDatum.Text = LR(261) & ":"

        'DATASET
        Me.RmIzvjestaji1.Tables.Clear()

        Ds1.Tables(0).TableName = "Faktura"
        ' A copy is needed because a DataTable can belong to only one DataSet, and Ds1 is disposed
        ' right after.
        Me.RmIzvjestaji1.Tables.Add(Ds1.Tables(0).Copy)
        Ds1.Dispose()

        FixedResursi()

    End Sub

#Region "Fixed date: kompanija,user,date"
    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        ' The current date and time are appended after the user's first name and surname initial
        ' only when the company flag asks for it.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
#End Region

End Class
