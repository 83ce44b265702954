' Edits the header of one vehicle service order on a DevExpress form. The caller sets MyZagID (-1
' for a new order), MyVS and optionally MyZagCallBack before showing it. On load the captions are
' localized through LR and the fields are reset. Then either the saved header is read through
' classServisiVozila.Nalozi_LoadZag, or a fresh order number and today's date are proposed. While
' editing, LostFocus handlers resolve typed customer, mechanic and vehicle codes to names, opening
' partner or vehicle picker dialogs when a code is unknown, and caption clicks cycle checklist
' boxes through DA, NE and empty. Snimi validates, packs everything into a one-row DataSet for
' Nalozi_SaveZag, reports the result to MyZagCallBack and closes the form.
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Constants
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO.File
Imports DevExpress.XtraEditors

Public Class SVNaloziZag

    ''' <summary>
    ''' Header key. -1 makes Load propose a new number and makes Snimi report the save to the
    ''' callback as a new order; any other value makes Load read that header back. It is also
    ''' written to SEZ_ID and passed to Nalozi_SaveZag.
    ''' </summary>
    Friend MyZagID As Integer = -1  'ID zaglavlja naloga - ako je 'NEW' tada -1 inace ostalo
    ''' <summary>
    ''' Passed with the current year to Nalozi_DajMiNoviBroj when numbering a new order, and stored
    ''' in SEZ_VS on save.
    ''' </summary>
    Friend MyVS As Short = 0
    ''' <summary>
    ''' Optional. When set, Snimi invokes it once after calling Nalozi_SaveZag, passing the
    ''' new-order flag, the returned id and the display values.
    ''' </summary>
    Friend MyZagCallBack As AutaZagDelegat = Nothing
    ''' <summary>
    ''' Records which mechanic box opened the partner picker, because all three share
    ''' _ServiseriCallBack. It must be set before ShowDialog so the callback writes into the right
    ''' code/name pair.
    ''' </summary>
    Private myServiser As Short         'Serviser1=1, Serviser2=2, Serviser3=3

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub SVNaloziZag_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Captions come first and ClearFields second, so the DIZ default of 1 is in place before
        ' LoadFields may overwrite it with the stored value.
        Resursi()
        ClearFields()

        If MyZagID <> -1 Then
            LoadFields()
        Else
            ' New order: the number is requested for the current year and MyVS, and the date
            ' editor gets today's short date.
            txtBroj.Text = classServisiVozila.Nalozi_DajMiNoviBroj(Year(Now()), MyVS)
            deDatum.EditValue = FMDT(Now(), DateFormat.ShortDate)
        End If

        ' Focus and selection on the number let the user overwrite the proposed number by typing
        ' straight away.
        txtBroj.Focus()
        txtBroj.SelectAll()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub Resursi()

        ' Every caption is a localized string fetched by numeric resource id through LR; the
        ' trailing comments give the text.
        Text = LR(1856)                     'Nalozi za servis ili popravak vozila'
        GroupControl1.Text = LR(1856)
        GroupControl2.Text = LR(2946)       'Memo podaci
        btnIzlaz.Text = LR(56)              'Izlaz'
        btnSnimi.Text = LR(162)             'Snimi'

        lblBroj.Text = LR(455)              'Broj naloga'
        lblDatum.Text = LR(443)             'Datum'
        lblDatumVraceno.Text = LR(2947)     'Datum preuzimanja'
        lblSerKnjizica.Text = LR(2940)      'Servisna knjižica'
        lblZadnjiServis.Text = LR(2948)     'Datum zadnjeg servisa'
        lblVozilo.Text = LR(648)            'Vozilo'
        lblKupac.Text = LR(495)             'Kupac'
        lblVozac.Text = LR(367)             'Vozač'
        lblServiser.Text = LR(1409)         'Serviser'
        ' Mechanics 2 and 3 reuse the Serviser resource with a numeric suffix instead of separate
        ' resource entries.
        lblServiser2.Text = LR(1409) & " 2" 'Serviser'
        lblServiser3.Text = LR(1409) & " 3" 'Serviser'

        lblRezervoar.Text = LR(2949)        'Rezervoar'
        lblKilometraza.Text = LR(2950)      'Kilometraža'
        lblRezervniKotac.Text = LR(2951)    'Rezervni kotač'
        lblPoklRezervoar.Text = LR(2952)    'Poklopac rezervoara'
        lblPoklHladnjak.Text = LR(2953)     'Poklopac hladnjaka'
        lblKapaKotaca.Text = LR(2954)       'Kapa kotača'

        lblTrokut.Text = LR(2955)           'Trokut'
        lblPrvaPomoc.Text = LR(2956)        'Prva pomoć'
        lblMetlicebrisaca.Text = LR(2957)   'Metlice brisača'
        lblOgledalo.Text = LR(2958)         'Ogledalo'
        lblrezZarulje.Text = LR(2959)       'Rez. žarulje'
        lblVoda.Text = LR(548)              'Voda'
        lblDizalica.Text = LR(2960)         'Dizalica'
        lblAlat.Text = LR(2961)             'Alat'
        lblRadio.Text = LR(2962)            'Radio'
        lblAntifriz.Text = LR(2963)         'Antifriz'
        lblVatrogasni.Text = LR(2964)       'Vatrogasni aparat'
        lblNapomena.Text = LR(290)          'Napomena'
        lblNeuradjeno.Text = LR(2965)       'Neriješeno/neurađeno?'
        lblNapomenaKupac.Text = LR(2966)    'Bilješka kupcu'
        lblDiz.Text = LR(3188)        'DIZ'
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub ClearFields()

        ' The name labels beside the code boxes are blanked; they are refilled only by lookups,
        ' not from the stored row.
        lbnVozilo.Text = ""
        lbnKupac.Text = ""
        lbnServiser.Text = ""
        lbnServiser2.Text = ""
        lbnServiser3.Text = ""

        ' DIZ defaults to 1, so a new order passes the whole-number check in Snimi without user
        ' input.
        txtDiz.Text = "1"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////
    Private Sub LoadFields()

        Dim dt As New DataTable
        Dim s1 As String = "", s2 As String = "", s3 As String = "", s4 As String = "", s5 As String = "", d1 As Date = Nothing


        ' Only the first table of the returned DataSet and only its first row are used. With no
        ' rows, the fields stay as ClearFields left them.
        dt = classServisiVozila.Nalozi_LoadZag(MyZagID).Tables(0)
        If Not dt Is Nothing Then

            If dt.Rows.Count > 0 Then

                txtBroj.Text = CStr(dt.Rows(0).Item("SEZ_BROJ"))
                deDatum.EditValue = dt.Rows(0).Item("SEZ_DATUM")

                ' An optional date counts as absent when NullToPrazno yields empty text or when it
                ' holds the default Date value. The editor then gets DBNull and shows blank.
                ' OrElse skips the Date comparison once the first test has matched.
                If NullToPrazno(dt.Rows(0).Item("SEZ_DATUMPREUZIMANJA")) = "" OrElse dt.Rows(0).Item("SEZ_DATUMPREUZIMANJA") = CDate(Nothing) Then
                    deDatumVraceno.EditValue = DBNull.Value
                Else
                    deDatumVraceno.EditValue = dt.Rows(0).Item("SEZ_DATUMPREUZIMANJA")
                End If

                txtServKnjizica.Text = NullToPrazno(dt.Rows(0).Item("SEZ_SERVISNAKNJZICA"))

                If NullToPrazno(dt.Rows(0).Item("SEZ_ZADNJISERVIS")) = "" OrElse dt.Rows(0).Item("SEZ_ZADNJISERVIS") = CDate(Nothing) Then
                    deZadnjiServis.EditValue = DBNull.Value
                Else
                    deZadnjiServis.EditValue = dt.Rows(0).Item("SEZ_ZADNJISERVIS")
                End If

                ' This box is later passed through CInt to Nalozi_GetVozilo, so here it holds the
                ' numeric vehicle id rather than typed plate text.
                txtVozilo.Text = CStr(dt.Rows(0).Item("SEZ_AUTOID"))
                txtKupac.Text = NullToPrazno(dt.Rows(0).Item("SEZ_PARTNERID"))
                txtVozac.Text = NullToPrazno(dt.Rows(0).Item("SEZ_VOZAC"))
                txtServiser.Text = NullToPrazno(dt.Rows(0).Item("SEZ_SERVISERID"))
                txtServiser2.Text = NullToPrazno(dt.Rows(0).Item("SEZ_SERVISERID2"))
                txtServiser3.Text = NullToPrazno(dt.Rows(0).Item("SEZ_SERVISERID3"))

                txtRezervoar.Text = NullToPrazno(dt.Rows(0).Item("SEZ_PRIJEMREZERVOAR"))
                txtKilometraza.Text = NullToNula(dt.Rows(0).Item("SEZ_PRIJEMKM"))
                txtRezervniKotac.Text = NullToPrazno(dt.Rows(0).Item("SEZ_REZERVNIKOTAC"))
                txtPoklRezervoar.Text = NullToPrazno(dt.Rows(0).Item("SEZ_POKLREZERVOAR"))
                txtPoklHladnjak.Text = NullToPrazno(dt.Rows(0).Item("SEZ_POKLHLADNJAKA"))
                txtKapaKotaca.Text = NullToPrazno(dt.Rows(0).Item("SEZ_KAPAKOTACA"))

                txtTrokut.Text = NullToPrazno(dt.Rows(0).Item("SEZ_TOKUT"))
                txtPrvaPomoc.Text = NullToPrazno(dt.Rows(0).Item("SEZ_PRVAPOMOC"))
                txtMetliceBrisaca.Text = NullToPrazno(dt.Rows(0).Item("SEZ_METLICEBRISACA"))
                txtOgledalo.Text = NullToPrazno(dt.Rows(0).Item("SEZ_OGLEDALO"))
                txtRezZarulje.Text = NullToPrazno(dt.Rows(0).Item("SEZ_REZZAR"))

                txtVoda.Text = NullToPrazno(dt.Rows(0).Item("SEZ_VODA"))
                txtDizalica.Text = NullToPrazno(dt.Rows(0).Item("SEZ_DIZALICA"))
                txtAlat.Text = NullToPrazno(dt.Rows(0).Item("SEZ_ALAT"))
                txtRadio.Text = NullToPrazno(dt.Rows(0).Item("SEZ_RADIO"))
                txtAntifriz.Text = NullToPrazno(dt.Rows(0).Item("SEZ_ANTIFRIZ"))
                txtVatrogasni.Text = NullToPrazno(dt.Rows(0).Item("SEZ_VATROGAPARAT"))

                txtNapomena.Text = NullToPrazno(dt.Rows(0).Item("SEZ_NAPOMENA"))
                txtNapomenaKupca.Text = NullToPrazno(dt.Rows(0).Item("SEZ_NAPOMENAKUPAC"))
                txtNeuradjeno.Text = NullToPrazno(dt.Rows(0).Item("SEZ_NEZAVRSENO"))

                txtDiz.Text = NullToNula(dt.Rows(0).Item("SEZ_DIZ"))

                ' The table is disposed before the lookups below, because everything they need has
                ' already been copied into the text boxes.
                dt.Dispose()

                ' Only the vehicle name label is wanted here. s1–s5 and d1 absorb the other
                ' outputs, so the customer, driver, service book and last-service values just
                ' loaded from the header are not replaced with the vehicle's current data the way
                ' _VoziloCallBack replaces them.
                classServisiVozila.Nalozi_GetVozilo(CInt(txtVozilo.Text), lbnVozilo.Text, s1, s2, s3, s4, d1, s5)

                ' Customer and first mechanic are required on save, so their names are looked up
                ' unconditionally; mechanics 2 and 3 are looked up only when a code is present.
                ' Each classPartneri is disposed right after its Naziv is read.
                Dim oPart As New classPartneri(txtKupac.Text)
                lbnKupac.Text = oPart.Naziv
                oPart.Dispose()

                oPart = New classPartneri(txtServiser.Text)
                lbnServiser.Text = oPart.Naziv
                oPart.Dispose()

                If txtServiser2.Text <> "" Then
                    oPart = New classPartneri(txtServiser2.Text)
                    lbnServiser2.Text = oPart.Naziv
                    oPart.Dispose()
                End If

                If txtServiser3.Text <> "" Then
                    oPart = New classPartneri(txtServiser3.Text)
                    lbnServiser3.Text = oPart.Naziv
                    oPart.Dispose()
                End If

            End If

        End If

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        ' All validation and saving happen in Snimi; if validation fails, the form stays open.
        Snimi()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblRezervniKotac_Click(sender As Object, e As EventArgs) Handles lblRezervniKotac.Click

        ' Clicking the caption cycles the box empty → DA → NE → empty, and any other typed text
        ' also falls to empty. Each caption handler below repeats this three-state cycle for its
        ' own checklist box, and Snimi stores whatever text results.
        If txtRezervniKotac.Text = "" Then
            txtRezervniKotac.Text = "DA"
        ElseIf txtRezervniKotac.Text = "DA" Then
            txtRezervniKotac.Text = "NE"
        Else
            txtRezervniKotac.Text = ""
        End If

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblPoklRezervoar_Click(sender As Object, e As EventArgs) Handles lblPoklRezervoar.Click
        If txtPoklRezervoar.Text = "" Then
            txtPoklRezervoar.Text = "DA"
        ElseIf txtPoklRezervoar.Text = "DA" Then
            txtPoklRezervoar.Text = "NE"
        Else
            txtPoklRezervoar.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblPoklHladnjak_Click(sender As Object, e As EventArgs) Handles lblPoklHladnjak.Click
        If txtPoklHladnjak.Text = "" Then
            txtPoklHladnjak.Text = "DA"
        ElseIf txtPoklHladnjak.Text = "DA" Then
            txtPoklHladnjak.Text = "NE"
        Else
            txtPoklHladnjak.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblKapaKotaca_Click(sender As Object, e As EventArgs) Handles lblKapaKotaca.Click
        If txtKapaKotaca.Text = "" Then
            txtKapaKotaca.Text = "DA"
        ElseIf txtKapaKotaca.Text = "DA" Then
            txtKapaKotaca.Text = "NE"
        Else
            txtKapaKotaca.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblTrokut_Click(sender As Object, e As EventArgs) Handles lblTrokut.Click
        If txtTrokut.Text = "" Then
            txtTrokut.Text = "DA"
        ElseIf txtTrokut.Text = "DA" Then
            txtTrokut.Text = "NE"
        Else
            txtTrokut.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblPrvaPomoc_Click(sender As Object, e As EventArgs) Handles lblPrvaPomoc.Click
        If txtPrvaPomoc.Text = "" Then
            txtPrvaPomoc.Text = "DA"
        ElseIf txtPrvaPomoc.Text = "DA" Then
            txtPrvaPomoc.Text = "NE"
        Else
            txtPrvaPomoc.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblMetlicebrisaca_Click(sender As Object, e As EventArgs) Handles lblMetlicebrisaca.Click
        If txtMetliceBrisaca.Text = "" Then
            txtMetliceBrisaca.Text = "DA"
        ElseIf txtMetliceBrisaca.Text = "DA" Then
            txtMetliceBrisaca.Text = "NE"
        Else
            txtMetliceBrisaca.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblOgledalo_Click(sender As Object, e As EventArgs) Handles lblOgledalo.Click
        If txtOgledalo.Text = "" Then
            txtOgledalo.Text = "DA"
        ElseIf txtOgledalo.Text = "DA" Then
            txtOgledalo.Text = "NE"
        Else
            txtOgledalo.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblrezZarulje_Click(sender As Object, e As EventArgs) Handles lblrezZarulje.Click
        If txtRezZarulje.Text = "" Then
            txtRezZarulje.Text = "DA"
        ElseIf txtRezZarulje.Text = "DA" Then
            txtRezZarulje.Text = "NE"
        Else
            txtRezZarulje.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblVoda_Click(sender As Object, e As EventArgs) Handles lblVoda.Click
        If txtVoda.Text = "" Then
            txtVoda.Text = "DA"
        ElseIf txtVoda.Text = "DA" Then
            txtVoda.Text = "NE"
        Else
            txtVoda.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblDizalica_Click(sender As Object, e As EventArgs) Handles lblDizalica.Click
        If txtDizalica.Text = "" Then
            txtDizalica.Text = "DA"
        ElseIf txtDizalica.Text = "DA" Then
            txtDizalica.Text = "NE"
        Else
            txtDizalica.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblAlat_Click(sender As Object, e As EventArgs) Handles lblAlat.Click
        If txtAlat.Text = "" Then
            txtAlat.Text = "DA"
        ElseIf txtAlat.Text = "DA" Then
            txtAlat.Text = "NE"
        Else
            txtAlat.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblRadio_Click(sender As Object, e As EventArgs) Handles lblRadio.Click
        If txtRadio.Text = "" Then
            txtRadio.Text = "DA"
        ElseIf txtRadio.Text = "DA" Then
            txtRadio.Text = "NE"
        Else
            txtRadio.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblAntifriz_Click(sender As Object, e As EventArgs) Handles lblAntifriz.Click
        If txtAntifriz.Text = "" Then
            txtAntifriz.Text = "DA"
        ElseIf txtAntifriz.Text = "DA" Then
            txtAntifriz.Text = "NE"
        Else
            txtAntifriz.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblVatrogasni_Click(sender As Object, e As EventArgs) Handles lblVatrogasni.Click
        If txtVatrogasni.Text = "" Then
            txtVatrogasni.Text = "DA"
        ElseIf txtVatrogasni.Text = "DA" Then
            txtVatrogasni.Text = "NE"
        Else
            txtVatrogasni.Text = ""
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub txtKupac_LostFocus(sender As Object, e As EventArgs) Handles txtKupac.LostFocus

        ' Empty code clears the name and skips the lookup, so leaving the box blank never opens
        ' the picker.
        If txtKupac.Text = "" Then
            lbnKupac.Text = ""
            Exit Sub
        End If

        ' A non-empty Naziv means the code exists. Otherwise the partner picker opens, given the
        ' typed text through PosiljalacVrijednost.
        Dim oPartner As New classPartneri(txtKupac.Text)
        If oPartner.Naziv <> String.Empty Then
            lbnKupac.Text = oPartner.Naziv
        Else

            Dim f = New PartneriForm(1)
            ' A leading minus sets the picker's VrstaPoziva to Naziv; any other text leaves the
            ' picker's own default.
            If txtKupac.Text.StartsWith("-") Then
                f.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If
            f.SetPartnerCallBack = AddressOf _PartnerCallBack
            f.PosiljalacVrijednost = txtKupac.Text
            ' A choice arrives through _PartnerCallBack while the dialog is open. Any result other
            ' than OK clears both code and name, so no unresolved code stays in the box.
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtKupac.Text = ""
                lbnKupac.Text = ""
            End If
            f.Close()
            f.Dispose()

        End If
        oPartner.Dispose()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub _PartnerCallBack(ByVal Sifra As String, ByVal Naziv As String)
        ' PartneriForm calls this with the chosen partner's code and name. It fills only the
        ' customer pair; the mechanic pairs go through _ServiseriCallBack.
        txtKupac.Text = Sifra
        lbnKupac.Text = Naziv
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub lblVozilo_Click(sender As Object, e As EventArgs) Handles lblVozilo.Click

        ' The caption click always opens the vehicle picker. The chosen id arrives through
        ' _VoziloCallBack, and cancelling clears the vehicle code and name.
        Dim fVozila As New SVVozila
        fVozila.SetVoziloCallBack = AddressOf _VoziloCallBack

        If fVozila.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            txtVozilo.Text = ""
            lbnVozilo.Text = ""
        End If
        fVozila.Close()


    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub txtVozilo_LostFocus(sender As Object, e As EventArgs) Handles txtVozilo.LostFocus

        Dim dZadnjiServis As Date = Nothing
        Dim sKupacID As String = ""
        Dim sKupac As String = ""
        Dim sVozac As String = ""
        Dim sNeriješeno As String = ""
        Dim i1 As Integer = 0

        ' Empty text clears the name and skips the lookup, as for the customer box.
        If txtVozilo.Text = "" Then
            lbnVozilo.Text = ""
            Exit Sub
        End If

        ' The name label is cleared first so a failed lookup does not leave the previous vehicle's
        ' name visible. The label and txtServKnjizica.Text are filled by the call itself if those
        ' parameters are ByRef, since VB copies a ByRef property argument back when the call
        ' returns.
        lbnVozilo.Text = ""
        i1 = classServisiVozila.Nalozi_GetVoziloByTablica(txtVozilo.Text, lbnVozilo.Text, sKupacID, sKupac, sVozac, txtServKnjizica.Text, dZadnjiServis, sNeriješeno)

        ' A return of 0 means no vehicle matched the typed text, so the picker opens exactly as on
        ' a caption click.
        If i1 = 0 Then
            Dim fVozila As New SVVozila
            fVozila.SetVoziloCallBack = AddressOf _VoziloCallBack

            If fVozila.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtVozilo.Text = ""
                lbnVozilo.Text = ""
            End If
            fVozila.Close()

        Else
            ' A default Date from the lookup means there is no previous service, so the
            ' last-service editor is cleared.
            If dZadnjiServis = CDate(Nothing) OrElse dZadnjiServis = CDate(Nothing) Then
                deZadnjiServis.EditValue = Nothing
            End If

            ' Customer, driver and the unfinished-work note are copied from the vehicle only while
            ' still empty, so values the user already entered are kept.
            If txtKupac.Text = "" Then
                txtKupac.Text = sKupacID
                lbnKupac.Text = sKupac
            End If

            If txtVozac.Text = "" Then
                txtVozac.Text = sVozac
            End If

            If txtNeuradjeno.Text = "" Then
                txtNeuradjeno.Text = sNeriješeno
            End If

            ' The typed text is replaced with the returned id; for example, text that resolves to
            ' vehicle 57 leaves "57" in the box, which Snimi then stores in SEZ_AUTOID.
            txtVozilo.Text = CStr(i1)
        End If

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub _VoziloCallBack(ByVal AutoID As String)

        Dim dZadnjiServis As Date = Nothing
        Dim sNeriješeno As String = ""

        ' Picker callback. Unlike the LostFocus path, Nalozi_GetVozilo gets the customer code and
        ' name, driver and service book properties directly, overwriting what they held. Only the
        ' unfinished-work note is kept if already filled.
        txtVozilo.Text = AutoID

        classServisiVozila.Nalozi_GetVozilo(CInt(AutoID), lbnVozilo.Text, txtKupac.Text, lbnKupac.Text, txtVozac.Text, txtServKnjizica.Text, dZadnjiServis, sNeriješeno)

        ' A default Date means there is no previous service, so the last-service editor is
        ' cleared.
        If dZadnjiServis = CDate(Nothing) OrElse dZadnjiServis = CDate(Nothing) Then
            deZadnjiServis.EditValue = Nothing
        End If

        If txtNeuradjeno.Text = "" Then txtNeuradjeno.Text = sNeriješeno

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub txtServiser_LostFocus(sender As Object, e As EventArgs) Handles txtServiser.LostFocus

        ' Same resolve-or-pick flow as the customer box, except that myServiser is set to 1 first
        ' so the shared _ServiseriCallBack fills this pair.
        If txtServiser.Text = "" Then
            lbnServiser.Text = ""
            Exit Sub
        End If

        Dim oPartner As New classPartneri(txtServiser.Text)
        If oPartner.Naziv <> String.Empty Then
            lbnServiser.Text = oPartner.Naziv
        Else
            myServiser = 1
            Dim fPartneriForm = New PartneriForm(1)
            If txtServiser.Text.StartsWith("-") Then
                fPartneriForm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If
            fPartneriForm.SetPartnerCallBack = AddressOf _ServiseriCallBack
            fPartneriForm.PosiljalacVrijednost = txtServiser.Text
            If fPartneriForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtServiser.Text = ""
                lbnServiser.Text = ""
            End If
            fPartneriForm.Close()

        End If
        oPartner.Dispose()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub txtServiser2_LostFocus(sender As Object, e As EventArgs) Handles txtServiser2.LostFocus

        If txtServiser2.Text = "" Then
            lbnServiser2.Text = ""
            Exit Sub
        End If

        Dim oPartner As New classPartneri(txtServiser2.Text)
        If oPartner.Naziv <> String.Empty Then
            lbnServiser2.Text = oPartner.Naziv
        Else
            ' 2 routes the shared callback to txtServiser2 and lbnServiser2.
            myServiser = 2
            Dim fPartneriForm = New PartneriForm(1)
            If txtServiser2.Text.StartsWith("-") Then
                fPartneriForm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If
            fPartneriForm.SetPartnerCallBack = AddressOf _ServiseriCallBack
            fPartneriForm.PosiljalacVrijednost = txtServiser2.Text
            If fPartneriForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtServiser2.Text = ""
                lbnServiser2.Text = ""
            End If
            fPartneriForm.Close()

        End If
        oPartner.Dispose()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub txtServiser3_LostFocus(sender As Object, e As EventArgs) Handles txtServiser3.LostFocus

        If txtServiser3.Text = "" Then
            lbnServiser3.Text = ""
            Exit Sub
        End If

        Dim oPartner As New classPartneri(txtServiser3.Text)
        If oPartner.Naziv <> String.Empty Then
            lbnServiser3.Text = oPartner.Naziv
        Else
            ' 3 routes the shared callback to txtServiser3 and lbnServiser3.
            myServiser = 3
            Dim fPartneriForm = New PartneriForm(1)
            If txtServiser3.Text.StartsWith("-") Then
                fPartneriForm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If
            fPartneriForm.SetPartnerCallBack = AddressOf _ServiseriCallBack
            fPartneriForm.PosiljalacVrijednost = txtServiser3.Text
            If fPartneriForm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txtServiser3.Text = ""
                lbnServiser3.Text = ""
            End If
            fPartneriForm.Close()

        End If
        oPartner.Dispose()

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub _ServiseriCallBack(ByVal Sifra As String, ByVal Naziv As String)
        ' Dispatches on the myServiser value set by whichever LostFocus handler opened the picker.
        ' A value other than 1–3, such as the initial 0, writes nothing.
        Select Case myServiser
            Case 1
                txtServiser.Text = Sifra
                lbnServiser.Text = Naziv
            Case 2
                txtServiser2.Text = Sifra
                lbnServiser2.Text = Naziv
            Case 3
                txtServiser3.Text = Sifra
                lbnServiser3.Text = Naziv
        End Select

    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    Private Sub Snimi()

        Dim ds As DataSet
        Dim dt As DataTable
        Dim dr As DataRow
        Dim str As String
        Dim i1 As Integer = 0

        ' Kilometres become FormatNumber(0, 0), i.e. "0", when empty or not numeric, so the
        ' Integer column SEZ_PRIJEMKM gets a number string. This runs before validation, so the
        ' box shows 0 even if the save is then refused.
        If txtKilometraza.Text = "" Then
            txtKilometraza.Text = FormatNumber(0, 0)
        ElseIf Not IsNumeric(txtKilometraza.Text) Then
            txtKilometraza.Text = FormatNumber(0, 0)
        End If

        str = ""
        ' Required fields are date, customer, vehicle, driver, the first mechanic and a whole-number
        ' DIZ; mechanics 2 and 3 may stay empty. The localized label texts from Resursi double as
        ' the field names in the message.
        If deDatum.Text = "" Then str = str & lblDatum.Text & vbCrLf
        If txtKupac.Text = "" Then str = str & lblKupac.Text & vbCrLf
        If txtVozilo.Text = "" Then str = str & lblVozilo.Text & vbCrLf
        If txtVozac.Text = "" Then str = str & lblVozac.Text & vbCrLf
        If txtServiser.Text = "" Then str = str & lblServiser.Text & vbCrLf
        ' Short.TryParse also bounds DIZ to -32768..32767. For example, "2" passes, while "2.5",
        ' "abc", "40000" or an empty box add the DIZ caption to the message.
        Dim nDiz As Short
        If Not Short.TryParse(txtDiz.Text, nDiz) Then str = str & lblDiz.Text & vbCrLf

        ' Any missing field shows LR(428) followed by one caption per line, then returns without
        ' saving and leaves the form open.
        If str <> "" Then
            MsgBox(LR(428) & vbCrLf & str)        'Nesnimljeni                        
            Exit Sub
        End If

        ' The row is built in a new standalone table that uses the same SEZ_ column names
        ' LoadFields reads, plus SEZ_VS and the SEZ_PS_ columns. It is handed to Nalozi_SaveZag
        ' inside a DataSet together with MyZagID.
        dt = New DataTable("DT")
        ds = New DataSet("DS")
        dt.Columns.Add("SEZ_ID", GetType(Integer))
        dt.Columns.Add("SEZ_BROJ", GetType(String))
        dt.Columns.Add("SEZ_DATUM", GetType(Date))
        dt.Columns.Add("SEZ_PARTNERID", GetType(String))
        dt.Columns.Add("SEZ_NAPOMENA", GetType(String))
        dt.Columns.Add("SEZ_VS", GetType(Integer))
        dt.Columns.Add("SEZ_AUTOID", GetType(Integer))
        dt.Columns.Add("SEZ_VOZAC", GetType(String))
        dt.Columns.Add("SEZ_SERVISERID", GetType(String))
        dt.Columns.Add("SEZ_SERVISERID2", GetType(String))
        dt.Columns.Add("SEZ_SERVISERID3", GetType(String))
        dt.Columns.Add("SEZ_PRIJEMKM", GetType(Integer))
        dt.Columns.Add("SEZ_PRIJEMREZERVOAR", GetType(String))
        dt.Columns.Add("SEZ_SERVISNAKNJZICA", GetType(String))
        dt.Columns.Add("SEZ_ZADNJISERVIS", GetType(Date))
        dt.Columns.Add("SEZ_REZERVNIKOTAC", GetType(String))
        dt.Columns.Add("SEZ_POKLREZERVOAR", GetType(String))
        dt.Columns.Add("SEZ_POKLHLADNJAKA", GetType(String))
        dt.Columns.Add("SEZ_KAPAKOTACA", GetType(String))
        dt.Columns.Add("SEZ_TOKUT", GetType(String))
        dt.Columns.Add("SEZ_PRVAPOMOC", GetType(String))
        dt.Columns.Add("SEZ_METLICEBRISACA", GetType(String))
        dt.Columns.Add("SEZ_OGLEDALO", GetType(String))
        dt.Columns.Add("SEZ_REZZAR", GetType(String))
        dt.Columns.Add("SEZ_VODA", GetType(String))
        dt.Columns.Add("SEZ_DIZALICA", GetType(String))
        dt.Columns.Add("SEZ_ALAT", GetType(String))
        dt.Columns.Add("SEZ_RADIO", GetType(String))
        dt.Columns.Add("SEZ_ANTIFRIZ", GetType(String))
        dt.Columns.Add("SEZ_VATROGAPARAT", GetType(String))
        dt.Columns.Add("SEZ_PS_STANJEKM", GetType(Integer))
        dt.Columns.Add("SEZ_PS_DATUM", GetType(Date))
        dt.Columns.Add("SEZ_PS_IDSERVISER", GetType(String))
        dt.Columns.Add("SEZ_NAPOMENAKUPAC", GetType(String))
        dt.Columns.Add("SEZ_NEZAVRSENO", GetType(String))
        dt.Columns.Add("SEZ_DATUMPREUZIMANJA", GetType(Date))
        dt.Columns.Add("SEZ_DIZ", GetType(Short))
        dr = dt.NewRow
        ' Text values go into typed columns, so the DataRow converts them on assignment; for
        ' example, SEZ_PRIJEMKM and SEZ_DIZ receive strings checked earlier in this method.
        dr.Item("SEZ_ID") = MyZagID
        dr.Item("SEZ_BROJ") = txtBroj.Text
        dr.Item("SEZ_DATUM") = deDatum.EditValue
        dr.Item("SEZ_PARTNERID") = txtKupac.Text
        dr.Item("SEZ_NAPOMENA") = txtNapomena.Text
        dr.Item("SEZ_VS") = MyVS
        dr.Item("SEZ_AUTOID") = txtVozilo.Text
        dr.Item("SEZ_VOZAC") = txtVozac.Text
        dr.Item("SEZ_SERVISERID") = txtServiser.Text
        dr.Item("SEZ_SERVISERID2") = txtServiser2.Text
        dr.Item("SEZ_SERVISERID3") = txtServiser3.Text

        dr.Item("SEZ_PRIJEMKM") = txtKilometraza.Text
        dr.Item("SEZ_PRIJEMREZERVOAR") = txtRezervoar.Text
        dr.Item("SEZ_SERVISNAKNJZICA") = txtServKnjizica.Text
        ' An optional date goes in as DBNull when its editor shows no text, matching how
        ' LoadFields maps an absent date to DBNull.
        If deZadnjiServis.Text = "" Then
            dr.Item("SEZ_ZADNJISERVIS") = DBNull.Value
        Else
            dr.Item("SEZ_ZADNJISERVIS") = deZadnjiServis.EditValue
        End If

        dr.Item("SEZ_REZERVNIKOTAC") = txtRezervniKotac.Text
        dr.Item("SEZ_POKLREZERVOAR") = txtPoklRezervoar.Text
        dr.Item("SEZ_POKLHLADNJAKA") = txtPoklHladnjak.Text
        dr.Item("SEZ_KAPAKOTACA") = txtKapaKotaca.Text

        dr.Item("SEZ_TOKUT") = txtTrokut.Text
        dr.Item("SEZ_PRVAPOMOC") = txtPrvaPomoc.Text
        dr.Item("SEZ_METLICEBRISACA") = txtMetliceBrisaca.Text
        dr.Item("SEZ_OGLEDALO") = txtOgledalo.Text
        dr.Item("SEZ_REZZAR") = txtRezZarulje.Text

        dr.Item("SEZ_VODA") = txtVoda.Text
        dr.Item("SEZ_DIZALICA") = txtDizalica.Text
        dr.Item("SEZ_ALAT") = txtAlat.Text
        dr.Item("SEZ_RADIO") = txtRadio.Text
        dr.Item("SEZ_ANTIFRIZ") = txtAntifriz.Text
        dr.Item("SEZ_VATROGAPARAT") = txtVatrogasni.Text

        ' The SEZ_PS_ columns are not edited on this form and are sent as 0, DBNull and empty
        ' text.
        dr.Item("SEZ_PS_STANJEKM") = 0
        dr.Item("SEZ_PS_DATUM") = DBNull.Value
        dr.Item("SEZ_PS_IDSERVISER") = ""

        dr.Item("SEZ_NAPOMENAKUPAC") = txtNapomenaKupca.Text
        dr.Item("SEZ_NEZAVRSENO") = txtNeuradjeno.Text
        If deDatumVraceno.Text = "" Then
            dr.Item("SEZ_DATUMPREUZIMANJA") = DBNull.Value
        Else
            dr.Item("SEZ_DATUMPREUZIMANJA") = deDatumVraceno.EditValue
        End If
        dr.Item("SEZ_DIZ") = txtDiz.Text

        dt.Rows.Add(dr)
        ds.Tables.Add(dt)
        ' The returned value is passed to the callback as the header id. MyZagID itself is not
        ' updated, because the form closes right after.
        i1 = classServisiVozila.Nalozi_SaveZag(MyZagID, ds)
        ds.Dispose()

        If Not MyZagCallBack Is Nothing Then
            Dim b As Boolean
            ' The flag is True only when the form was opened for a new order (MyZagID = -1). CDate
            ' on deDatum.EditValue relies on validation having rejected an empty date text.
            If MyZagID = -1 Then b = True Else b = False
            MyZagCallBack.Invoke(b, i1, txtBroj.Text, CDate(deDatum.EditValue), txtKupac.Text, lbnKupac.Text, lbnVozilo.Text, txtVozac.Text, lbnServiser.Text)
        End If

        ' The form closes only after a save attempt; validation failures have already returned
        ' above.
        Me.Close()

    End Sub

   
End Class
