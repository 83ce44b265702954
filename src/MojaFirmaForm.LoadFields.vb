' Fills the company settings form and loads the stored company record into it. Helper routines
' first fill the lookups and combo boxes with their choice lists, then LoadFields copies one
' classMojaFirma record from GetFirma into every editor. LoadFields depends on those lists already
' being filled, because it picks entries by position or by value member.
' txtGenerickiPartner_Validating checks the generic retail partner code and, when no name is
' found, opens a partner picker that writes its choice back through GenerickiPartnerCallback.
' Button handlers limit the business-year dialog to admins, pass saving to Save, and close the
' form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Partial Public Class MojaFirmaForm
    Inherits DevExpress.XtraEditors.XtraForm

  Private Sub PopulateLookUpRealUsluge()
    Dim tblRealVariable As New DataTable

    ' Passing False returns the table bound to nine of the ten service lookups; the True table
    ' below goes only to LookUpUslugaIR. Both tables must expose VM and DM columns.
    tblRealVariable = GetFirma.PopulateLookUpEditora(False)

    ' One column object is added to all ten lookups, so each dropdown shows only the DM text and
    ' hides VM.
    Dim lookCol1 As LookUpColumnInfo = New LookUpColumnInfo("DM", "DM", 200)
    Dim tblRealStaticne As New DataTable

    tblRealStaticne = GetFirma.PopulateLookUpEditora(True)

    ' Bind it to your LookUpEdit and choose your value and display member's.
    With LookUpUslugaProstor.Properties
      ' VM is the stored key and DM the visible text, so LoadFields must assign EditValue values
      ' that match VM.
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaProstor.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaIR.Properties
      ' The only lookup bound to the True table; LoadFields fills it from PPID_Kotlovnica rather
      ' than a Usluga field.
      .DataSource = tblRealStaticne
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaIR.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaRezijskitroskovi.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaRezijskitroskovi.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaStruja.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaStruja.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaVoda.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaVoda.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaPlin.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaPlin.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaToplaVoda.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaToplaVoda.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaGrijanje.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaGrijanje.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaHladjenje.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaHladjenje.Properties.Columns.Add(lookCol1)
    End With

    With LookUpUslugaLozUlje.Properties
      .DataSource = tblRealVariable
      .ValueMember = "VM"
      .DisplayMember = "DM"
      LookUpUslugaLozUlje.Properties.Columns.Add(lookCol1)
    End With

  End Sub

  Private Sub PopulateComboVrstaCijene()

    ' Every price type goes into all six combos in the same order, so a stored index such as
    ' UslugaVodaVC = 2 selects the third vrsteCijene entry in the water combo.
    For Each stavka As String In vrsteCijene
      ComboStrujaVrstaCijene.Properties.Items.Add(stavka)
      ComboVodaVrstaCijene.Properties.Items.Add(stavka)
      ComboPlinVrstaCijene.Properties.Items.Add(stavka)
      ComboToplaVodaVrstaCijene.Properties.Items.Add(stavka)
      ComboGrijanjeVrstaCijene.Properties.Items.Add(stavka)
      ComboHladjenjeVrstaCijene.Properties.Items.Add(stavka)
    Next

  End Sub

  Private Sub PopulateComboImgExtenzija()

    ' LoadFields selects index 0 for ".jpg" and 1 for ".png", so the order of imgExtenzije decides
    ' which entries those indexes reach.
    For Each stavka As String In imgExtenzije
      cboImgExtenzije.Properties.Items.Add(stavka)
    Next
  End Sub

  Private Sub PopulateLookUpValuta()
    Me.LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta()
    Me.LookUpValuta.Properties.ValueMember = "VALUTA"
    Me.LookUpValuta.Properties.DisplayMember = "DISPLAY"

    ' Only the DISPLAY column is shown; VALUTA stays the hidden key that DomVal must match.
    Dim lookCol As LookUpColumnInfo = New LookUpColumnInfo("DISPLAY", LR(710, -1), 200)
    ' Don't show all Columns.
    Me.LookUpValuta.Properties.Columns.Add(lookCol)
  End Sub

  Private Sub PopulateFEFOMetoda()
    For Each stavka As String In nizPracenjeFEFO
      cboPracenjeRokova.Properties.Items.Add(stavka)
    Next
    ' Sets a default of the first entry; LoadFields later replaces it with the stored PracenjeFEFO
    ' index.
    cboPracenjeRokova.SelectedIndex = 0
  End Sub

  Private Sub PopulateLookUpVrstaFirme()
    ' Builds the company-type list in memory with keys 0, 1 and 2, so the stored VrstaFirme must
    ' be one of these for the lookup to show a value.
    Dim tblVrste As New DataTable("VrstaFirme")
    tblVrste.Columns.Add("VM", GetType(Short))
    tblVrste.Columns.Add("DM", GetType(String))
    Dim rowWRK As DataRow = tblVrste.NewRow
    rowWRK("VM") = 0
    rowWRK("DM") = LR(969, -1)
    tblVrste.Rows.Add(rowWRK)

    rowWRK = tblVrste.NewRow
    rowWRK("VM") = 1
    rowWRK("DM") = LR(970, -1)
    tblVrste.Rows.Add(rowWRK)

    rowWRK = tblVrste.NewRow
    rowWRK("VM") = 2
    rowWRK("DM") = LR(971, -1)
    tblVrste.Rows.Add(rowWRK)

    Dim lookCol As LookUpColumnInfo = New LookUpColumnInfo("DM", "DM", 200)
    
    With Me.LookUpVrstaFirme.Properties
      .DataSource = tblVrste
      .ValueMember = "VM"
      .DisplayMember = "DM"
      ' Don't show all Columns.
      Me.LookUpVrstaFirme.Properties.Columns.Add(lookCol)
    End With
  End Sub

  Private Sub btnGodine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGodine.Click
    ' Rights are checked for the current company GUID; a non-admin gets a warning and the
    ' business-year dialog never opens.
    If GetUser.UserRights(gFirmaGUID).IsAdmin = False Then
      WarningMessage("Samo Administrator može zaključavati poslovne godine!")
      Exit Sub
    End If
    ' Using disposes the modal dialog once ShowDialog returns.
    Using obrGodine As New MojaFirmaGodine
      obrGodine.ShowDialog()
    End Using
  End Sub

  Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
    Sviraj("IZLAZ")
    Me.Close()
  End Sub

  Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
    Save()
  End Sub


  Private Sub LoadFields()
    Dim theFirma As classMojaFirma
    ' The record is read once here; every editor below takes its value from it.
    theFirma = GetFirma()

    txtNazivFirme.Text = theFirma.FirmaIme
    txtAdresa.Text = theFirma.Adresa
    ' The selected city row supplies the country name straight away, because the EditValueChanged
    ' handler does nothing while isLoading is set.
    LookUpGrad.EditValue = theFirma.GradID
    Dim drzavaIme As String = LookUpGrad.GetColumnValue("DRZAVAIME")
    txtDrzava.Text = drzavaIme
    txtZip.Text = theFirma.ZIP
    txtTelefon.Text = theFirma.Tel
    txtFax.Text = theFirma.Fax
    txtWWW.Text = theFirma.WWWW
    txtEmail.Text = theFirma.Email
    LookUpValuta.EditValue = theFirma.DomVal
    txtJIB.Text = theFirma.JIB
    txtPDV.Text = theFirma.PIB
    txtStatistika.Text = theFirma.Statistika
    txtSUD.Text = theFirma.SUD
    txtDirektor.Text = theFirma.Direktor
    txtRTF.Text = theFirma.RTF()
    txtLyoness.Text = theFirma.LyonessID()
    cboPracenjeRokova.SelectedIndex = theFirma.PracenjeFEFO()
    txtLyonessSecret.Text = theFirma.LyonessSecret()
    txtLyonessToken.Text = theFirma.LyonessToken()
    rgObracunPlate.EditValue = theFirma.NacinObracunaPlate
    txtBrojRadnihSati.Text = theFirma.BrojSatiDnevno
    ' Int32.Parse throws a FormatException if the stored text is not a whole number, which would
    ' stop the load at this line.
    rgFakturaTekst.EditValue = Int32.Parse(theFirma.FakturaText)
    rgPredracunTekst.EditValue = Int32.Parse(theFirma.PredracunText)
    txtFakturaFormula.Text = theFirma.FakturaFormula
    ' These three spin values come from the globals gNC, gZ and gK, not from the company record.
    spinNC.Value = gNC
    spinCijena.Value = gZ
    spinKolicina.Value = gK
    LookUpKupacFizickoBH.EditValue = theFirma.KontoKupacBHFizicko
    LookUpKupacFizickoStr.EditValue = theFirma.KontoKupacSTFizicko
    LookUpKupacPravnoBH.EditValue = theFirma.KontoKupacBHPravno
    LookUpKupacPravnoStr.EditValue = theFirma.KontoKupacSTPravno
    LookUpIzlazniPDV.EditValue = theFirma.KontoIzlazniPDV
    LookUpDobStr.EditValue = theFirma.KontoDobavljacSTPravno
    LookUpDobBH.EditValue = theFirma.KontoDobavljacBHPravno
    txtGenerickiPartner.Text = theFirma.GenerickiPartnerMaloprodaje

    txtInicDPO.Text = theFirma.InicijalniDPO
    txtInicDPOPred.Text = theFirma.InicijalniDPOPred

    txtBanka.Text = theFirma.BankaPlate
    txtRacun.Text = theFirma.RacunPlate
    txtEMIKonta.Text = theFirma.EMIKonta
    LookUpKupacPrelazni.EditValue = theFirma.KontoKupcaPrelazni
    LookUpDobavPrelazni.EditValue = theFirma.KontoDobavljacaPrelazni

    ' FormatNumber with 0 decimal places rounds the height, so 25.6 is shown as "26".
    txtVisinaHeader.Text = FormatNumber(theFirma.VisinaHeader, 0)
    txtVisinaFooter.Text = FormatNumber(theFirma.VisinaFooter, 0)
    ceNaloziSePrintaju.Checked = theFirma.NalogSeMoraPrintati
    ceDatumNaDokumentima.Checked = theFirma.DatumNaDokumentima
    ceZatvaranjeHronoloski.Checked = theFirma.ZatvaranjeHronoloski

    LookUpVrstaFirme.EditValue = theFirma.VrstaFirme
    ceUSistemuPDV.Checked = theFirma.USistemuPDV
    ' Only ".png" selects the second entry; ".jpg", an empty value or any other extension falls
    ' back to index 0.
    If (theFirma.ImageExtenzija = ".jpg") Then
      cboImgExtenzije.SelectedIndex = 0
    ElseIf (theFirma.ImageExtenzija = ".png") Then
      cboImgExtenzije.SelectedIndex = 1
    Else
      cboImgExtenzije.SelectedIndex = 0
    End If

    ' Calls the handler directly; it refreshes the country only when isLoading is False.
    LookUpGrad_EditValueChanged(LookUpGrad, Nothing)
    ' Runs validation on a fresh CancelEventArgs so the partner label shows the name. If the
    ' stored code has no name, the picker dialog opens during loading, and its cancel result is
    ' ignored here.
    txtGenerickiPartner_Validating(txtGenerickiPartner, New System.ComponentModel.CancelEventArgs)
    ' The service and price-type fields are filled only when GL_REAL is above zero; otherwise
    ' those editors keep the state the populate routines left them in.
    If GL_REAL > 0 Then
      LookUpUslugaProstor.EditValue = theFirma.UslugaPP

      LookUpUslugaIR.EditValue = theFirma.PPID_Kotlovnica
      LookUpUslugaRezijskitroskovi.EditValue = theFirma.UslugaRT

      LookUpUslugaStruja.EditValue = theFirma.UslugaStruja
      LookUpUslugaVoda.EditValue = theFirma.UslugaVoda
      LookUpUslugaPlin.EditValue = theFirma.UslugaPlin
      LookUpUslugaToplaVoda.EditValue = theFirma.UslugaToplaVoda
      LookUpUslugaGrijanje.EditValue = theFirma.UslugaGrijanje
      LookUpUslugaHladjenje.EditValue = theFirma.UslugaHladjenje
      LookUpUslugaLozUlje.EditValue = theFirma.UslugaLozUlje

      ' These indexes refer to positions in vrsteCijene, as filled by PopulateComboVrstaCijene.
      ComboStrujaVrstaCijene.SelectedIndex = theFirma.UslugaStrujaVC
      ComboVodaVrstaCijene.SelectedIndex = theFirma.UslugaVodaVC
      ComboPlinVrstaCijene.SelectedIndex = theFirma.UslugaPlinVC
      ComboToplaVodaVrstaCijene.SelectedIndex = theFirma.UslugaToplaVodaVC
      ComboGrijanjeVrstaCijene.SelectedIndex = theFirma.UslugaGrijanjeVC
      ComboHladjenjeVrstaCijene.SelectedIndex = theFirma.UslugaHladjenjeVC

    End If

    ' Each load shows the first tab, whatever tab was open before.
    TabbedControlGroup1.SelectedTabPageIndex = 0

    theFirma = Nothing
    RefreshSlikaThreadStart()
  End Sub

  Private Sub LookUpGrad_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpGrad.EditValueChanged
    ' Skipped while the form is loading; in that case LoadFields sets txtDrzava itself.
    If Not isLoading Then
      Dim drzavaIme As String = LookUpGrad.GetColumnValue("DRZAVAIME")
      txtDrzava.Text = drzavaIme
    End If
  End Sub

  ''' <summary>
  ''' One handler serves all these editors so that focusing any of them selects its whole text, and
  ''' typing replaces the old value.
  ''' </summary>
  Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNazivFirme.GotFocus, _
  txtAdresa.GotFocus, txtZip.GotFocus, txtDirektor.GotFocus, txtEmail.GotFocus, txtWWW.GotFocus, txtFax.GotFocus, _
  txtTelefon.GotFocus, txtStatistika.GotFocus, txtSUD.GotFocus, txtPDV.GotFocus, txtJIB.GotFocus, _
  txtFakturaFormula.GotFocus, _
  spinKolicina.GotFocus, spinCijena.GotFocus, spinNC.GotFocus, txtRTF.GotFocus, txtVisinaFooter.GotFocus, txtVisinaHeader.GotFocus, txtInicDPOPred.GotFocus _
  , txtInicDPO.GotFocus, txtEMIKonta.GotFocus, txtLyoness.GotFocus, txtLyonessToken.GotFocus, txtLyonessSecret.GotFocus
    ' sender is an Object, so SelectAll is resolved at run time; every control listed in Handles
    ' must have a SelectAll method.
    sender.SelectAll()
  End Sub

    Private Sub txtGenerickiPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtGenerickiPartner.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' An empty code is accepted and just clears the name label.
        If txt.Text = "" Then
            Me.lbnGenerickiPartner.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            ' A non-empty Naziv means the code matched a partner, so its name is shown and no
            ' dialog opens.
            If Me.cPartner.Naziv <> "" Then
                Me.lbnGenerickiPartner.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                ' A leading "-", for example "-abc", switches the picker to search by name instead
                ' of by code.
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' The picker reports the chosen partner through GenerickiPartnerCallback, which
                ' overwrites both the code and the label.
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf GenerickiPartnerCallback)
                fPar.PosiljalacVrijednost = txt.Text
                ' Any result other than OK clears the code and sets Cancel, which keeps focus in
                ' the box. The next attempt then passes, because the text is empty.
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnGenerickiPartner.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
            End If
            ' cPartner is disposed on both paths for a non-empty code, whether or not the picker
            ' was shown.
            Me.cPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Registered as the picker's SetPartnerCallBack; it copies the chosen code into the text box
    ''' and the name into the label.
    ''' </summary>
    Private Sub GenerickiPartnerCallback(ByVal sifra As String, ByVal Naziv As String)
        txtGenerickiPartner.Text = sifra
        lbnGenerickiPartner.Text = Naziv
    End Sub
End Class
