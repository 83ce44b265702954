Public Class PLKartonZaposlenog

    ''' <summary>
    ''' Sifra is both the key for loading the record and part of the cloud image path, so the fields
    ''' and the photo always describe the same partner.
    ''' </summary>
    Public Sub New(ByVal Sifra As String)
        MyBase.New()


        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        Dim thisDataRes As New classPartneri(Sifra)

        ' Ispuniti cilend
        lblFirma.Text = GetFirma.FirmaIme
        lblTitle.Text = LR(3022).ToUpper
        ' The name is followed by Sud_RODITELJ in parentheses, so a Naziv "X" with Sud_RODITELJ
        ' "Y" shows as "X (Y)".
        lblZaposleni.Text = thisDataRes.Naziv & " (" & thisDataRes.Sud_RODITELJ & ")"

        lblSifra.Text = LR(181) & ":"
        txtSifra.Text = Sifra
        lblJMBG.Text = "JMBG:"
        ' The JIB value goes through Kockice before display under the fixed JMBG caption.
        txtJMBG.Text = Kockice(thisDataRes.JIB)
        lblLK.Text = LR(872) & ":"
        txtLK.Text = thisDataRes.PIB_LK
        lblAdresa.Text = LR(272) & ":"
        txtAdresa.Text = thisDataRes.Ulica
        lblGrad.Text = LR(252) & ":"
        txtGrad.Text = thisDataRes.GradIme
        lblKanton.Text = LR(219) & ":"
        txtKanton.Text = classDrzaveKantoniOpcine.GetKantonNazivPrekoGradID(thisDataRes.GradID)
        lblDrzava.Text = LR(218) & ":"
        txtDrzava.Text = classDrzaveKantoniOpcine.GetDrzavaNaziv(thisDataRes.DrzavaPartnera)
        lblZip.Text = LR(273) & ":"
        txtZip.Text = thisDataRes.Zip

        lblTel.Text = LR(274) & ":"
        txtTel.Text = thisDataRes.Tel
        lblFax.Text = LR(275) & ":"
        txtFax.Text = thisDataRes.Fax
        lblMob.Text = LR(276) & ":"
        txtMob.Text = thisDataRes.Mob
        lblEmail.Text = LR(277) & ":"
        txtEmail.Text = thisDataRes.Email
        lblWeb.Text = LR(278) & ":"
        txtWeb.Text = thisDataRes.Web
        lblManager.Text = LR(298) & ":"
        txtManager.Text = thisDataRes.Direktor


        lblZanimanje.Text = LR(294) & ":"
        txtZanimanje.Text = thisDataRes.Zanimanje
        lblStrucnaSprema.Text = LR(295) & ":"
        txtStrucnaSprema.Text = thisDataRes.StrucnaSprema
        lblRadnoMjesto.Text = LR(296) & ":"
        txtRadnoMjesto.Text = thisDataRes.RadnoMjesto
        lblOdjel.Text = LR(297) & ":"
        txtOdjel.Text = thisDataRes.Odjel

        lblBanka1Naziv.Text = LR(285) & ":"
        txtBanka1Naziv.Text = thisDataRes.BankaNaziv
        lblBanka2Naziv.Text = LR(285) & ":"
        txtBanka2Naziv.Text = thisDataRes.Banka2Naziv
        lblBanka1Racun.Text = LR(1522) & ":"
        txtBanka1Racun.Text = thisDataRes.BankaRacun
        lblBanka2Racun.Text = LR(1522) & ":"
        txtBanka2Racun.Text = thisDataRes.Banka2Racun

        lblSpol.Text = LR(300) & ":"
        txtSpol.Text = thisDataRes.Spol
        lblBrojDjece.Text = LR(213) & ":"
        txtBrojDjece.Text = thisDataRes.BrojDjece
        lblBracnoStanje.Text = LR(302) & ":"
        txtBracnoStanje.Text = thisDataRes.BracnoStanje

        lblDatumRodjenja.Text = LR(299) & ":"

        ' A null or empty birth date leaves the box blank. Any other value is shown in the current
        ' culture's short date pattern.
        If NullToPrazno(thisDataRes.DatRod) = "" Then
            txtDatumRodjenja.Text = ""
        Else
            txtDatumRodjenja.Text = FormatDateTime(thisDataRes.DatRod, DateFormat.ShortDate)
        End If

        lblZdrBroj.Text = LR(303) & ":"
        txtZdrBroj.Text = thisDataRes.ZdrBroj
        lblMjestoIsplate.Text = LR(304) & ":"
        txtMjestoIsplate.Text = thisDataRes.MjestoIsplate
        lblKoefPlate.Text = LR(306) & ":"
        txtKoefPlate.Text = thisDataRes.KoefPlate
        lblLicniKoef.Text = LR(2603) & ":"
        txtLicniKoef.Text = thisDataRes.Licni_Koef_Odbitka
        lblStaz.Text = LR(308) & ":"
        txtStaz.Text = thisDataRes.MR_GOD
        lblObrJed.Text = LR(320) & ":"
        txtObrJed.Text = thisDataRes.ObrJed

        lblDosao.Text = LR(1840) & ":"
        ' Start and end dates follow the same blank-or-short-date rule as the birth date.
        If NullToPrazno(thisDataRes.Dosao) = "" Then
            txtDosao.Text = ""
        Else
            txtDosao.Text = FormatDateTime(thisDataRes.Dosao, DateFormat.ShortDate)
        End If

        lblOtisao.Text = LR(839) & ":"
        If NullToPrazno(thisDataRes.Otisao) = "" Then
            txtOtisao.Text = ""
        Else
            txtOtisao.Text = FormatDateTime(thisDataRes.Otisao, DateFormat.ShortDate)
        End If

        lblBefeficirani.Text = LR(33) & ":"
        ' NullToNula makes a missing flag count as 0, so null shows LR(165) and any nonzero value
        ' shows LR(164).
        If NullToNula(thisDataRes.BeneficiraniStaz) = 0 Then
            txtBeneficirani.Text = LR(165) 'Ne
        Else
            txtBeneficirani.Text = LR(164) 'Da
        End If

        lblBeneficiraniSifra.Text = LR(399) & ":"
        txtBeneficiraniSifra.Text = thisDataRes.BeneficiraniSifra

        txtNapomena.Text = thisDataRes.Napomena
        lblOvlastenaOsoba.Text = LR(2238)
        lblMP.Text = "M.P."

        ' The record is released only after every field has been read. The photo download below
        ' needs nothing but Sifra.
        thisDataRes.Dispose()

        'Ućitavnje slike 
        Try

            Dim err As String = ""

            Dim thisCloud As New CloudDocumentManager.CloudDocumentManagerClient()

            ' Credentials and endpoint must be set before DownloadDocument is called. They come
            ' from the auto-login globals and the service URI lookup.
            thisCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            thisCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
            thisCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

            Dim thisSlika As Byte()

            ' The path joins "Partneri\", the code and the company's image extension. The service
            ' reports problems through err rather than by throwing.
            thisSlika = thisCloud.DownloadDocument(gFirmaGUID, "Partneri\" & Sifra & GetFirma.ImageExtenzija, err)

            ' The photo is shown only when bytes arrive and err stays empty. Otherwise PBPhoto
            ' keeps whatever image the designer gave it.
            If thisSlika IsNot Nothing AndAlso err = "" Then

                Dim ms As New IO.MemoryStream(thisSlika)
                ms.Position = 0
                PBPhoto.Image = Image.FromStream(ms)
                ms.Dispose()

            End If

            thisCloud.Close()

        Catch ex As Exception
            ' Any failure while connecting, downloading or decoding shows up only as the title
            ' text, and the rest of the card stays filled.
            lblTitle.Text = ex.Message

        End Try

        ' This call sits outside the Try, so the footer is filled even when the photo load fails.
        FixedResursi()

    End Sub

    Private Sub FixedResursi()

        txtCopyRight.Text = My.Application.Info.Copyright
        ' The footer is the first name plus the surname's first letter, so Ime "A" and Prezime
        ' "Bc" give "A B. ". When DatumNaDokumentima is True, the current date and time are
        ' appended after that.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". "

        End If

    End Sub

End Class
