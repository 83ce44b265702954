Imports LineWin.CloudRMServisi6

Public Class RMIzdatnicaLotovi
    Private myGK As Short

    Public Sub New(FazID_Fazovi As String, Title As String, UmjestoPrimaoca As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If (gK > 3) Then
            ' Precision above 3 is capped, so a gK of 5 still gives three decimals.
            myGK = 3
        Else
            myGK = gK
        End If

        Dim Tabela As New DataTable
        Dim ws6 = New CloudRMServisi6.CloudRMServisi6Client
        ws6.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws6.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws6.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))

        ' The caller's Title is overwritten here, so this text is always what the service
        ' receives.
        Title = "po Lotovima/Rokovima"

        Try
            Tabela = ws6.PrintIzdatnica_Fazovi_Rokovi_ver4(gFirmaGUID, FazID_Fazovi, Title).Tables(0).Copy
        Catch exW As Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("RMIzdatnicaLotovi", ex.ToString)
            Exit Sub
        Finally
            ' Close can throw on a faulted channel; Abort then releases the client without a clean
            ' shutdown.
            Try
                ws6.Close()
            Catch
                ws6.Abort()
            End Try
        End Try

        Me.RmIzvjestaji1.Tables.Clear()

        Tabela.TableName = "IzdatnicaDT"       'OBAVEZNO TABELA MORA DOBITI OVO IME
        Me.RmIzvjestaji1.Tables.Add(Tabela)
        Tabela.Dispose()

        Me.lblDOK.Text = LR(2872, -1)       'IZDAVANJE
        Me.lblRBR.Text = LR(481, -1)        'R.BR.
        Me.lblSifra.Text = LR(181, -1)      'Sifra
        Me.lblNaziv.Text = LR(336, -1)      'Naziv
        Me.lblJM.Text = LR(1073, -1)        'JM
        Me.lblKol.Text = LR(557, -1) + " " + LR(929, -1)      'Kol
        Me.lblLot.Text = "LOT"
        Me.lblLotKol.Text = "LOT " + LR(929, -1)      'Kol
        Me.lblStanje.Text = LR(2038, -1)    'Stanje
        Me.lblDatum.Text = LR(1663, -1)     'Datum

        Me.lblFirmaNaziv.Text = GetFirma.FirmaIme
        Me.lblFirmaAdresa.Text = GetFirma.Adresa
        Me.lblFirmaZipGrad.Text = GetFirma.ZIP + " " + GetFirma.GradIme
        Me.lblFirmaTel.Text = "Tel:" + GetFirma.Tel
        Me.lblFirmaEMail.Text = GetFirma.Email
        Me.lblFirmaWWW.Text = GetFirma.WWWW
        Me.lblFirmaJIB.Text = GetFirma.JIB
        Me.lblFirmaSud.Text = GetFirma.SUD
        Me.lblFirmaPIB.Text = GetFirma.PIB

        ' With myGK = 2 the format is "{0:n2}", so 1234.5 shows as 1,234.50 with grouping per the
        ' current culture.
        Me.fldKol.TextFormatString = "{0:n" & myGK & "}"
        Me.fldLotKol.TextFormatString = "{0:n" & myGK & "}"
        Me.fldStanje.TextFormatString = "{0:n" & myGK & "}"

        Me.lblPotpis1.Text = LR(2736, -1)
        Me.lblPotpis2.Text = LR(1227, -1)
        Me.lblPotpis3.Text = LR(2737, -1)

        FixedResursi()
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Text = UmjestoPrimaoca

    End Sub

    Private Sub FixedResursi()
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        If (GetFirma.DatumNaDokumentima = True) Then
            ' First name, the surname's first letter, then the current date and time only when the
            ' company enables dates on documents.
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
    End Sub


End Class
