''' <summary>
''' A report form whose constructor asks the CloudRMServisi3 service for data on one warehouse, date
''' range and kind, using the auto-login credentials and the configured endpoint. If the service
''' returns a message or throws, the constructor shows a warning and returns before any text or data
''' is set. Otherwise it fills the header and footer through FixedResursi, sets the localized
''' captions, loads the first returned table into RmIzvjestaji1 and takes decimal places from the
''' firm settings.
''' </summary>
Public Class RMNormIzlazReport

    Public Sub New(ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short)

        ' This call is required by the Windows Form Designer.
        Call InitializeComponent()

        Dim sMess As String = ""
        Dim StavkePrik As New DataSet("Izvjestaji1")
        Dim Izvjestaji As New CloudRMServisi3.CloudRMServisi3Client
        Izvjestaji.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        Izvjestaji.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        Izvjestaji.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi3"))

        Try
            StavkePrik = Izvjestaji.Normativi_Izlaz(modConstants.gFirmaGUID, Sklad, OdDat, DoDat, Vrsta, sMess)
            Izvjestaji.Close()

            ' A non-empty sMess after the call counts as failure, so the form stays empty.
            If Not String.IsNullOrEmpty(sMess) Then
                modPomocneFunkcije.WarningMessage(sMess)
                Return
            End If

        Catch ex As Exception
            ' Abort is used rather than Close because a faulted WCF client can throw on Close.
            Izvjestaji.Abort()
            modPomocneFunkcije.WarningMessage(ex.Message)
            Return
        End Try

        FixedResursi()

        txtTitle.Text = modPomocneFunkcije.LR(1365, -1).ToUpper & "/" & modPomocneFunkcije.LR(56, -1).ToUpper
        txtSubTitle.Text = modPomocneFunkcije.LR(608, -1) & " " & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & modPomocneFunkcije.LR(609, -1) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)

        lblSifra.Text = modPomocneFunkcije.LR(181, -1)
        lblNaziv.Text = modPomocneFunkcije.LR(336, -1)
        lblJM.Text = modPomocneFunkcije.LR(1073, -1)
        lblIzlaz.Text = modPomocneFunkcije.LR(929, -1)
        lblNormativ.Text = modPomocneFunkcije.LR(1365, -1)
        lblRazlika.Text = modPomocneFunkcije.LR(1355, -1)
        lblNC.Text = modPomocneFunkcije.LR(1081, -1)
        lblNV.Text = modPomocneFunkcije.LR(741, -1)

        StavkePrik.Tables(0).TableName = "DTNormIzlaz"
        Me.RmIzvjestaji1.Tables.Clear()
        ' Copy is needed because a DataTable cannot belong to two DataSets, and the original is
        ' disposed next.
        Me.RmIzvjestaji1.Tables.Add(StavkePrik.Tables(0).Copy)
        StavkePrik.Dispose()

        '###PostaviFormatBroja###
        Me.fldNC.DataBindings(0).FormatString = "{0:n" & GetFirma.GNabCijena & "}"
        ' If GKolicina is 3, the format is "{0:n3}", giving three decimals with group separators.
        Me.fldIzlaz.DataBindings(0).FormatString = "{0:n" & GetFirma.GKolicina & "}"
        Me.fldNormIzlaz.DataBindings(0).FormatString = "{0:n" & GetFirma.GKolicina & "}"
        Me.fldRazlika.DataBindings(0).FormatString = "{0:n" & GetFirma.GKolicina & "}"

    End Sub

    Private Sub FixedResursi()

        'Moja Firma
        txtMojaFirma.Text = GetFirma.FirmaIme

        'Copyright
        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        'Potpis ko je štampo
        If GetFirma.DatumNaDokumentima Then
            ' Left with 1 keeps only the surname's initial, or nothing if the surname is empty.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
