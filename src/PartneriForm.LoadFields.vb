' Fills the partner editing form from one partner record. LoadFields builds a classPartneri object
' from the given ID, copies its properties into the matching editor controls, then disposes the
' object. The TIP value picks which type checkbox is ticked, and for 256 it also relabels the two
' account captions. The city lookup, the ObrJed lookup and the gender field are set only when the
' record has a value for them; otherwise they keep whatever the form already shows.
Partial Public Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only reads from the record into the controls and writes nothing back. Each control is
    ''' overwritten unless its assignment below is guarded by a condition.
    ''' </summary>
    Private Sub LoadFields(ByVal iD As String)
        Dim cP As New classPartneri(iD)
        With cP
            txtSifra.Text = .Sifra
            txtNaziv.Text = .Naziv
            ceAktivno.Checked = .Aktivno
            txtJIB.Text = .JIB
            txtAdresa.Text = .Ulica


            ' These are the default account captions, LR(223) followed by " 1" and " 2". They are
            ' set before the TIP check so that the 256 branch can replace them.
            lblRacun1.Text = LR(223) & " 1"
            lblRacun2.Text = LR(223) & " 2"
            ' Exactly one type checkbox is set here, and the integer 1 is converted to True. Any
            ' TIP other than 254, 255 or 256, including an empty one, falls through to cePravno.
            ' The other two checkboxes are not cleared by this method.
            If .TIP = "254" Then
                cePravno.Checked = 1
            ElseIf .TIP = "255" Then
                ceFizicko.Checked = 1
            ElseIf .TIP = "256" Then
                ceZaposleni.Checked = 1
                lblRacun1.Text = LR(1441)
                lblRacun2.Text = LR(1442)
            Else
                cePravno.Checked = 1
            End If

            ' The guard tests GradIme but assigns GradID. A record with no city name leaves the
            ' lookup's previous selection in place.
            If .GradIme <> "" Then
                LookUpGrad.EditValue = .GradID
            End If
            txtZIP.Text = .Zip
            txtTelefon.Text = .Tel
            txtFax.Text = .Fax
            txtMobitel.Text = .Mob
            txtEmail.Text = .Email
            txtWeb.Text = .Web
            txtWebPassword.Text = .Web_Password
            txtSud.Text = .Sud_RODITELJ
            LookUpWebPartner.EditValue = .Web_Partner
            txtUpozorenje.Text = .Upozorenje
            txtBarKodPartnera.Text = .BarKodPartnera
            MRUBanka1.Text = .BankaNaziv
            txtRacun1.Text = .BankaRacun
            txtBanka2.Text = .Banka2Naziv
            txtRacun2.Text = .Banka2Racun
            MRURacunPosiljaoca.Text = .RacunPosiljaoca
            txtDrugaValuta.Text = .DrugVal
            txtDirektor.Text = .Direktor
            txtKontakt.Text = .KontaktOsoba
            txtNapomena.Text = .Napomena
            ' The second argument to FMDec differs per field: 2 here, 5 for the interest rate, and
            ' 8 for latitude and longitude.
            ceMaksimalniDug.EditValue = FMDec(.MaksimalniDug, 2)
            ' MinDatumToNothing is applied to every date editor. It takes the record's raw date
            ' and yields the value the editor receives.
            deMaxDugVrijediOd.EditValue = MinDatumToNothing(.Otisao)
            ceKamata.EditValue = FMDec(.DogovorenaKamata, 5)
            seUgovoreniDPO.EditValue = .DogovoreniDPO
            txtCentralaKupca.Text = .CentralaKupca
            MRUZanimanje.Text = .Zanimanje
            MRUStrucnaSprema.Text = .StrucnaSprema
            txtRadnoMjesto.Text = .RadnoMjesto
            txtOdjel.Text = .Odjel
            deDatumRodjenja.EditValue = MinDatumToNothing(.DatRod)
            txtZdravstveniBroj.Text = .ZdrBroj
            txtMjestoIsplate.Text = .MjestoIsplate
            txtTekuciRacun.Text = .Tekuci
            ceKoeficijent.EditValue = FormatNumber(.KoefPlate, 2)
            ceGodineStaza.EditValue = .MR_GOD
            ceKoeficijentMinulog.EditValue = FormatNumber(.MR_KOEF, 2)
            dePromjenaGodinaStaza.EditValue = MinDatumToNothing(.MR_AZUR)
            deDatumDolaska.EditValue = MinDatumToNothing(.Dosao)
            deDatumOdlaska.EditValue = MinDatumToNothing(.Otisao)
            ' An empty ObrJed leaves the lookup unchanged instead of clearing it.
            If .ObrJed <> "" Then
                LookUpObrJed.EditValue = .ObrJed
            End If
            txtPIB.Text = .PIB_LK
            ceDodatniKoeficijent.EditValue = FormatNumber(.DodatniKoef, 2)
            ceUPDVSistemu.Checked = .USistemuPDV
            LookUpKIF.EditValue = .PDVKnjigaKIF
            LookUpKUF.EditValue = .PDVKnjigaKUF
            CEVlasnik.Checked = .IsVlasnik
            ceKoeficijentLicnogOdbitka.EditValue = FormatNumber(.Licni_Koef_Odbitka, 2)
            ceZabraniFakturisanje.Checked = .IsZabranjeneFakture
            MRUTipPartnera.Text = .TipPartnera
            ceBeneficiraniStaz.Checked = BitUBoolean(.BeneficiraniStaz)
            txtBeneficiraniSifra.Text = .BeneficiraniSifra
            ceBeneficiraniStepen.EditValue = .BeneficiraniStepen
            txtBrojDjece.Text = .BrojDjece
            MRUBracnoStanje.Text = .BracnoStanje
            ' A null or whitespace-only Spol keeps the current MRUSpol text.
            If (Not String.IsNullOrWhiteSpace(.Spol)) Then
                MRUSpol.Text = .Spol
            End If
            ' CInt makes BrojIsporuka a whole number before it is shown. For a numeric value of
            ' 2.5, banker's rounding gives 2.
            txtBrojBesplatnihIsporuka.Text = CInt(.BrojIsporuka)
            txtRang.Text = .Rang
            cePovrsinaObjekta.EditValue = FMDec(.POVRSINA, 2)
            ceLatitude.EditValue = FMDec(.LATITUDE, 8)
            ceLongitude.EditValue = FMDec(.LONGITUDE, 8)
            ceSatiRada.EditValue = FMDec(.SATIRADA, 2)
            cboVrstaMaxDuga.EditValue = .MaxDugTip
            txtMjestoRodjenja.Text = .MJESTORODJENJA
            txtDozvolaBoravka.Text = .DOZVOLABORAVKA
            txtBrojDatumUgovora.Text = .BROJDATUMUGOVORA
            txtBrojDatumUgovoraP.Text = .BROJDATUMUGOVORAP
            txtRadVrsta.Text = .RADVRSTA
            txtProbniVrijeme.Text = .PROBNIVRIJEME
            txtRadInostranstvo.Text = .RADINOSTRANSTVO
            txtNaznaka1.Text = .NAZNAKA1
            txtNaznaka2.Text = .NAZNAKA2
            txtRadnoVrijeme.Text = .RADNOVRIJEME
            txtMirovanjeStaza.Text = .MIROVANJESTAZA
            txtRanijiStaz.Text = .RANIJISTAZ
            txtPIORanijiStaz.Text = .PIORANIJISTAZ
            txtRazlogPrestanka.Text = .RAZLOGPRESTANKA
            txtDrugiPodaci.Text = .DRUGIPODACI
        End With
        ' Dispose is called after all values have been copied, and cP is not used after this line.
        cP.Dispose()
    End Sub

End Class
