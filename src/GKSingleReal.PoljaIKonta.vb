' Loads one ledger line into the form's editors, resets them for a new line, and resolves names
' for the typed konto, protukonto, txtObrJed code and partner. LoadFields reads the stored row,
' resolves names, then uses the konto type to choose whether the PDV group is shown and which book
' list is loaded. Each code field's Validating handler looks the code up; when no name comes back
' it opens a picker dialog whose callback writes the chosen code and name back, and cancelling the
' dialog clears the field and keeps focus. GotFocus handlers store the entry value in the shared
' _oldValue so later handlers reopen PDV only on a real change. Saving counts successful postings
' and refreshes the to-do list after the first.
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.ComponentModel

Partial Public Class GKSingleReal
  Inherits XtraForm

#Region "Polja i varijable"

  ''' <summary>
  ''' Reads Rows(0) of the table from classGKSingle.LoadStavku(_mojID), so the line must exist or
  ''' the indexer throws. Columns written directly are expected to be non-null, while nullable ones
  ''' pass through NullToPrazno or NullToNula, giving "" or 0 instead of DBNull.
  ''' </summary>
  Private Sub LoadFields()
    Dim dt As DataTable = classGKSingle.LoadStavku(_mojID)
    Dim VezaPDVKljiga As Int16 = 0
    Dim gradID As Int32 = 0
    Dim Galrania1 As String = ""
    Dim Galrania2 As String = ""

    With dt
      LookUpVN.EditValue = .Rows(0)("GKM_VN")
      txtBrojNaloga.Text = .Rows(0)("GKM_NALOG")
      deDatumNaloga.EditValue = FMDT(.Rows(0)("GKM_DATNALOG"), DateFormat.ShortDate)
      txtKonto.Text = .Rows(0)("GKM_KONTO")
      txtDokument.Text = .Rows(0)("GKM_DOK")
      deDatumDok.EditValue = FMDT(.Rows(0)("GKM_DATDOK"), DateFormat.ShortDate)
      txtPartner.Text = NullToPrazno(.Rows(0)("GKM_PARTNER"))
      txtObrJed.Text = .Rows(0)("GKM_OBRJED")
      ceDuguje.EditValue = FMDec(.Rows(0)("GKM_DUGUJE"), 2)
      cePotrazuje.EditValue = FMDec(.Rows(0)("GKM_POTRAZUJE"), 2)

      ' A null GKM_DPO leaves the date editor empty, which makes the day count below skip.
      If IsDBNull(.Rows(0)("GKM_DPO")) Then
        deDPODatum.EditValue = Nothing
      Else
        deDPODatum.EditValue = FMDT(.Rows(0)("GKM_DPO"), DateFormat.ShortDate)
      End If

      If deDPODatum.EditValue IsNot Nothing Then
        ' Whole days from the document date to the DPO date, e.g. a DPO date 30 days after the
        ' document date shows 30; an earlier DPO date gives a negative count.
        txtDPODani.Text = DateDiff(DateInterval.Day, CDate(deDatumDok.EditValue), CDate(deDPODatum.EditValue))
      End If

      txtProtukonto.Text = NullToPrazno(.Rows(0)("GKM_PROTUKONTO"))
      MruOpisKnjizenja.Text = NullToPrazno(.Rows(0)("GKM_OPIS"))
      ' The book and city ids are held in locals and applied only after PopulateLookUpKufKIF has
      ' loaded the book list further down, so the value is set against the loaded data.
      VezaPDVKljiga = CShort(NullToNula(.Rows(0)("GKM_PDVKnjiga")))
      gradID = CInt(NullToNula(.Rows(0)("GKM_GRADID")))
      cePDVIznos.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVIznos")), 2)
      ceOsnovicaIzlaz.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVOsnovicaIzlaz")), 2)
      ceOsnovicaUlaz.EditValue = FMDec(NullToNula(.Rows(0)("GKM_PDVOsnovicaUlaz")), 2)
      ' lblVezni carries three values: Tag the linked id (0 when null), Text the linked document
      ' and AccessibleDescription the partner code.
      lblVezni.Tag = CInt(NullToNula(.Rows(0)("GKM_VEZNIID")))
      lblVezni.Text = .Rows(0)("VEZNIDOK")
      lblVezni.AccessibleDescription = NullToPrazno(.Rows(0)("GKM_PARTNER"))
      Galrania1 = NullToPrazno(.Rows(0)("GKM_GALRANIA"))
      Galrania2 = NullToPrazno(.Rows(0)("GKM_GALRANIA2"))
      seMjesec.EditValue = NullToNula(.Rows(0)("GKR_MJESEC"))
      seGodina.EditValue = NullToNula(.Rows(0)("GKR_GODINA"))
    End With

    ' _TipKonta and lbnKonto change only when a name is found, so an unknown konto keeps whatever
    ' type was already set.
    cKonto = New classKonta(txtKonto.Text)

    If cKonto.NazivKonta <> "" Then
      _TipKonta = cKonto.TipKonta
      lbnKonto.Text = cKonto.NazivKonta
    End If

    ' The partner's KIF and KUF books and warning are cached in fields; ceDuguje_LostFocus later
    ' uses partnerKnjigaKIF to preselect the book.
    If txtPartner.Text <> "" Then
      cPartner = New classPartneri(txtPartner.Text)

      If cPartner.Naziv <> "" Then
        lbnPartner.Text = cPartner.Naziv
        partnerKnjigaKIF = cPartner.PDVKnjigaKIF
        partnerKnjigaKUF = cPartner.PDVKnjigaKUF
        partnerPorukaUpozorenja = cPartner.Upozorenje
        lblUpozorenje.Text = partnerPorukaUpozorenja
      End If
    End If

    If txtProtukonto.Text <> "" Then
      ' The same cKonto field is reused for the protukonto lookup, so the konto instance is
      ' disposed before it is replaced; the Dispose after the ObrJed lookup releases whichever
      ' instance is current.
      cKonto.Dispose()
      cKonto = New classKonta(txtProtukonto.Text)
      If cKonto.NazivKonta <> "" Then
        lbnProtukonto.Text = cKonto.NazivKonta
        _TipProtukonta = cKonto.TipKonta
      End If
    End If

    With classObrJed.GetObrJed(txtObrJed.Text)
      ' The name label is filled only when GetObrJed returns a non-empty OJ_NAZIV.
      If .Item("OJ_NAZIV") <> ("") Then
        lbnObrJed.Text = .Item("OJ_NAZIV")
      End If
    End With

    cKonto.Dispose()
    ' cPartner is created in this method only when txtPartner has text, hence the null check.
    If cPartner IsNot Nothing Then cPartner.Dispose()

    ' Types "152" load the list with True, "151" and "153" with False, and all three call
    ' OtvoriPDV(False); any other type, including an empty one, hides GCPDV.
    If _TipKonta = "152" Then
      PopulateLookUpKufKIF(True)
      OtvoriPDV(False)
    ElseIf _TipKonta = "153" Then
      PopulateLookUpKufKIF(False)
      OtvoriPDV(False)
    ElseIf _TipKonta = "151" Then
      PopulateLookUpKufKIF(False)
      OtvoriPDV(False)
    Else
      GCPDV.Visible = False
    End If

    ' Zero means nothing was stored, so the lookups keep their current value.
    If VezaPDVKljiga <> 0 Then LookUpPDVKnjiga.EditValue = VezaPDVKljiga
    If gradID <> 0 Then LookUpGrad.EditValue = gradID

    Try
      ' GKM_GALRANIA holds eight pipe-separated fields: service, three quantity/value pairs
      ' (quantities at 3 decimals, values at 2) and a text. If there are fewer fields, the index
      ' throws and is swallowed. Fields set before the throw keep the loaded values, and the rest
      ' keep their previous values.
      Dim digitsArray1 As String() = Galrania1.Split(New Char() {"|"c})
      cboUsluga.EditValue = digitsArray1(0).ToString
      ceKol1.EditValue = FormatNumber(digitsArray1(1), 3)
      ceVr1.EditValue = FormatNumber(digitsArray1(2), 2)
      ceKol2.EditValue = FormatNumber(digitsArray1(3), 3)
      ceVr2.EditValue = FormatNumber(digitsArray1(4), 2)
      ceKol3.EditValue = FormatNumber(digitsArray1(5), 3)
      ceVr3.EditValue = FormatNumber(digitsArray1(6), 2)
      txtGalrania1.Text = digitsArray1(7).ToString
    Catch
    End Try

    Try
      ' GKM_GALRANIA2 uses the same layout: object, two quantity/value pairs, two values and a
      ' text. A short or empty string is handled as for the first one.
      Dim digitsArray2 As String() = Galrania2.Split(New Char() {"|"c})
      cboObjekat.EditValue = digitsArray2(0)
      ceKol4.EditValue = FormatNumber(digitsArray2(1), 3)
      ceVr4.EditValue = FormatNumber(digitsArray2(2), 2)
      ceKol5.EditValue = FormatNumber(digitsArray2(3), 3)
      ceVr5.EditValue = FormatNumber(digitsArray2(4), 2)
      ceVrijednost1.EditValue = FormatNumber(digitsArray2(5), 2)
      ceVrijednost2.EditValue = FormatNumber(digitsArray2(6), 2)
      txtGalrania2.Text = digitsArray2(7).ToString
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Resets every editor to empty or to formatted zero, amounts at 2 decimals and quantities at 3
  ''' as LoadFields uses, and clears both konto types so the PDV logic sees no type.
  ''' </summary>
  Private Sub ClearFields()
    lblUpozorenje.Text = String.Empty
    LookUpVN.EditValue = Nothing
    LookUpGrad.EditValue = Nothing
    txtBrojNaloga.Text = String.Empty
    deDatumNaloga.EditValue = Nothing
    txtKonto.Text = String.Empty
    lbnKonto.Text = String.Empty
    txtDokument.Text = String.Empty
    deDatumDok.EditValue = Nothing
    _TipKonta = String.Empty
    _TipProtukonta = String.Empty
    txtObrJed.Text = String.Empty
    lbnObrJed.Text = String.Empty
    txtPartner.Text = String.Empty
    lbnPartner.Text = String.Empty
    ceDuguje.EditValue = FMDec(0, 2)
    cePotrazuje.EditValue = FMDec(0, 2)
    txtDPODani.Text = String.Empty
    deDPODatum.EditValue = Nothing
    txtProtukonto.Text = String.Empty
    lbnProtukonto.Text = String.Empty
    MruOpisKnjizenja.Text = String.Empty

    ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
    ceOsnovicaUlaz.EditValue = FMDec(0, 2)
    LookUpPDVKnjiga.EditValue = Nothing
    cePDVIznos.EditValue = FMDec(0, 2)
    lblVezni.Text = String.Empty
    lblVezni.Tag = 0
    lblVezni.AccessibleDescription = String.Empty

    ' Month and year default to the current date, while LoadFields turns missing values into 0.
    seMjesec.EditValue = Month(Now)
    seGodina.EditValue = Year(Now)

    cboUsluga.EditValue = Nothing
    ceKol1.EditValue = FMDec(0, 3)
    ceKol2.EditValue = FMDec(0, 3)
    ceKol3.EditValue = FMDec(0, 3)
    ceKol4.EditValue = FMDec(0, 3)
    ceKol5.EditValue = FMDec(0, 3)
    ceVr1.EditValue = FMDec(0, 2)
    ceVr2.EditValue = FMDec(0, 2)
    ceVr3.EditValue = FMDec(0, 2)
    ceVr4.EditValue = FMDec(0, 2)
    ceVr5.EditValue = FMDec(0, 2)
    ceVrijednost1.EditValue = FMDec(0, 2)
    ceVrijednost2.EditValue = FMDec(0, 2)
  End Sub

#End Region

#Region "Save & Close"

  Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
    ' Plays the "OTKAZ" sound before closing.
    Sviraj("OTKAZ")
    Me.Close()
  End Sub

  Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
    ' _BrojStavki counts successful Knjizenje(True) calls, so the refresh fires only when the
    ' count has just reached 1.
    If Knjizenje(True) Then _BrojStavki += 1

    If _BrojStavki = 1 Then
      Dim toDoDel As New ToDoDelegat(AddressOf OsvjeziToDo)
      ' BeginInvoke runs OsvjeziToDo on a thread-pool thread, so the click handler returns without
      ' waiting for the list to repopulate.
      toDoDel.BeginInvoke(Nothing, Nothing)
    End If
  End Sub

  Private Sub OsvjeziToDo()
    ' Does nothing when no to-do form is open.
    If fToDo IsNot Nothing Then fToDo.PopulateList()
  End Sub

#End Region

#Region "Vrste naloga"

  ''' <summary>
  ''' Binds the order types with VM as the stored value and DM as the displayed text, adding one DM
  ''' column 200 pixels wide captioned by LR(489, -1).
  ''' </summary>
  Private Sub PopulateVN(bSamoAktivne As Boolean)
    LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
    LookUpVN.Properties.ValueMember = "VM"
    LookUpVN.Properties.DisplayMember = "DM"

    Dim imeCol2 As New LookUpColumnInfo("DM", LR(489, -1), 200)
    LookUpVN.Properties.Columns.Add(imeCol2)
  End Sub

  ''' <summary>
  ''' When an order type is chosen, fills the next order number from GetZadnjiNalog and proposes a
  ''' date; clearing the type clears both number and date.
  ''' </summary>
  Private Sub LookUpVN_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles LookUpVN.Validating
    If LookUpVN.EditValue Is Nothing Then
      txtBrojNaloga.Text = ""
      deDatumNaloga.Text = ""
    Else
      txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)

      ' For a working year earlier than the current one the proposed date is that year's last day,
      ' otherwise today.
      If gUserGodina < Year(Now) Then
        Try
          ' The day-first form is tried first; if FMDT throws for it, the month-first form is
          ' used, so either culture order yields the year's last day.
          deDatumNaloga.EditValue = FMDT("31/12/" & gUserGodina, DateFormat.ShortDate)
        Catch ex As Exception
          deDatumNaloga.EditValue = FMDT("12/31/" & gUserGodina, DateFormat.ShortDate)
        End Try
      Else
        deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
      End If
    End If
  End Sub

  Private Sub txtBrojNaloga_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrojNaloga.LostFocus
    If txtBrojNaloga.Text <> "" AndAlso LookUpVN.EditValue IsNot Nothing Then
      ' Once both type and number are present, the date is replaced by the one GetNalogDatum
      ' returns for that order in the working year.
      deDatumNaloga.Text = classGKSingle.GetNalogDatum(LookUpVN.EditValue, txtBrojNaloga.EditValue, gUserGodina, #1/1/1905#)
    End If
  End Sub

#End Region

#Region "Get Konto, Protukonto, ObrJed and Partner Naziv"

  Private Sub txtKonto_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKonto.GotFocus
    ' Remembered so txtKonto_Validated can tell whether the konto changed.
    _oldValue = txtKonto.Text
  End Sub

  ''' <summary>
  ''' Skipped while _isLoading is set. A known code shows its name and type; an unknown one opens
  ''' KontniPlanForm, searching by name when the text starts with "-" and by code otherwise.
  ''' </summary>
  Private Sub txtKonto_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKonto.Validating
    If Not _isLoading Then
      Dim ctl As TextEdit = CType(sender, TextEdit)
      If Not String.IsNullOrWhiteSpace(ctl.Text) Then
        cKonto = New classKonta(ctl.Text)
        If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
          lbnKonto.Text = cKonto.NazivKonta
          _TipKonta = cKonto.TipKonta
        Else
          Dim fc As New KontniPlanForm()
          ' KontoCallback is shared with the protukonto field, so this marker tells it which
          ' editor to fill.
          trenutniDelegatKonta = "Konto"

          fc.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
          If ctl.Text.StartsWith("-") Then fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv Else fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
          fc.PosiljalacVrijednost = ctl.Text
          ' Any result other than OK clears the code, name and type and cancels validation,
          ' keeping focus in the field.
          If fc.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            ctl.Text = ""
            lbnKonto.Text = ""
            _TipKonta = String.Empty
            e.Cancel = True
          End If
          fc.Close()
          fc.Dispose()
        End If

        ' The lookup instance is disposed in both branches once the name is read.
        cKonto.Dispose()
      Else
        lbnKonto.Text = ""
      End If
    End If
  End Sub

  ''' <summary>
  ''' Acts only when the text is non-empty and differs from the value stored on GotFocus. When
  ''' OtvoriPDV(True) returns True, the book list reloads with True for type "152" and False
  ''' otherwise.
  ''' </summary>
  Private Sub txtKonto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKonto.Validated
    Dim ctl As TextEdit = CType(sender, TextEdit)
    If Not String.IsNullOrEmpty(ctl.Text) Then
      If _oldValue <> ctl.Text Then
        If OtvoriPDV(True) Then
          If _TipKonta = "152" Then
            PopulateLookUpKufKIF(True)
          Else
            PopulateLookUpKufKIF(False)
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Same flow as txtKonto_Validating, but it writes lbnProtukonto and _TipProtukonta and marks the
  ''' callback with "Protukonto".
  ''' </summary>
  Private Sub txtProtukonto_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtProtukonto.Validating
    Dim ctl As TextEdit = CType(sender, TextEdit)
    If ctl.Text <> "" Then
      cKonto = New classKonta(ctl.Text)

      If cKonto.NazivKonta <> "" Then
        lbnProtukonto.Text = cKonto.NazivKonta
        _TipProtukonta = cKonto.TipKonta
      Else
        Dim fc As New KontniPlanForm()

        trenutniDelegatKonta = "Protukonto"
        fc.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
        If ctl.Text.StartsWith("-") Then fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv Else fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
        fc.PosiljalacVrijednost = ctl.Text
        If fc.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
          ctl.Text = ""
          lbnProtukonto.Text = ""
          e.Cancel = True
        End If
        fc.Close()
        fc.Dispose()
      End If

      cKonto.Dispose()
    Else
      lbnProtukonto.Text = ""
    End If
  End Sub

  ''' <summary>
  ''' Uses the marker set just before the picker opened; any value other than "Konto" or
  ''' "Protukonto" leaves the form unchanged.
  ''' </summary>
  Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
    Dim delegatKonta As String = ""

    delegatKonta = trenutniDelegatKonta

    Select Case delegatKonta
      Case "Konto"
        txtKonto.Text = konto
        lbnKonto.Text = naziv
        _TipKonta = tipKonta
      Case "Protukonto"
        txtProtukonto.Text = konto
        lbnProtukonto.Text = naziv
        _TipProtukonta = tipKonta
    End Select
  End Sub

  ''' <summary>
  ''' Same lookup-or-pick flow as the konto fields, using GetObrJed and ObrJedForm; a single
  ''' callback target needs no marker.
  ''' </summary>
  Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtObrJed.Validating
    Dim ctl As TextEdit = CType(sender, TextEdit)
    If ctl.Text <> "" Then
      With classObrJed.GetObrJed(ctl.Text)
        If .Item("OJ_NAZIV") <> ("") Then
          lbnObrJed.Text = .Item("OJ_NAZIV")
        Else
          Dim fc As New ObrJedForm()
          fc.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)

          If ctl.Text.StartsWith("-") Then fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv Else fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
          fc.PosiljalacVrijednost = ctl.Text
          If fc.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            ctl.Text = ""
            lbnObrJed.Text = ""
            e.Cancel = True
          End If
          fc.Close()
          fc.Dispose()
        End If
      End With
    Else
      lbnObrJed.Text = ""
    End If
  End Sub

  Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
    txtObrJed.Text = id
    lbnObrJed.Text = naziv
  End Sub

  ''' <summary>
  ''' A known code refreshes the name, books and warning; an unknown one opens PartneriForm(1),
  ''' switching to name search only for text starting with "-". Empty text resets the books to 0 and
  ''' clears the warning.
  ''' </summary>
  Private Sub txtPartner_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtPartner.Validating
    Dim ctl As TextEdit = CType(sender, TextEdit)
    If ctl.Text <> "" Then
      cPartner = New classPartneri(ctl.Text)

      If cPartner.Naziv <> "" Then
        lbnPartner.Text = cPartner.Naziv
        partnerKnjigaKIF = cPartner.PDVKnjigaKIF
        partnerKnjigaKUF = cPartner.PDVKnjigaKUF
        partnerPorukaUpozorenja = cPartner.Upozorenje
        lblUpozorenje.Text = partnerPorukaUpozorenja
      Else
        Dim fc As New PartneriForm(1)
        If ctl.Text.StartsWith("-") Then fc.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
        fc.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
        fc.PosiljalacVrijednost = ctl.Text
        If fc.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
          ctl.Text = ""
          lbnPartner.Text = ""
          e.Cancel = True
        End If
        fc.Close()
        fc.Dispose()
      End If
      cPartner.Dispose()
    Else
      lbnPartner.Text = ""
      partnerKnjigaKIF = 0
      partnerKnjigaKUF = 0
      partnerPorukaUpozorenja = ""
      lblUpozorenje.Text = partnerPorukaUpozorenja
    End If

  End Sub

  ''' <summary>
  ''' Of the picker's values only the code, name, both books and the warning are kept; the remaining
  ''' parameters are ignored.
  ''' </summary>
  Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
    txtPartner.Text = PartnerSifra
    lbnPartner.Text = partnerNaziv
    partnerKnjigaKIF = knjigaKIF
    partnerKnjigaKUF = knjigaKUF
    partnerPorukaUpozorenja = porukaUpozorenja
    lblUpozorenje.Text = partnerPorukaUpozorenja
  End Sub

#End Region

#Region "Duguje - Potrazuje"

  Private Sub ceDuguje_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ceDuguje.GotFocus
    _oldValue = ceDuguje.EditValue
    ' SelectAll is called late-bound on the Object sender, which compiles only with Option Strict
    ' off.
    sender.SelectAll()
  End Sub

  Private Sub ceDuguje_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceDuguje.LostFocus
    ' A non-zero debit zeroes the credit, so a line holds one side only, e.g. entering 100.00 here
    ' sets cePotrazuje to 0.00.
    If CDec(ceDuguje.EditValue) <> 0D Then cePotrazuje.EditValue = FMDec(0, 2)

    If _oldValue <> ceDuguje.EditValue Then

      ' After a real change, for type "152" the KIF list is loaded and the partner's KIF book
      ' preselected; other types reload nothing here.
      If OtvoriPDV(True) Then
        If _TipKonta = "152" Then
          PopulateLookUpKufKIF(True)
          LookUpPDVKnjiga.EditValue = partnerKnjigaKIF
        End If
      End If

    End If
  End Sub

  Private Sub cePotrazuje_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cePotrazuje.GotFocus
    ' Stores the credit amount at entry, as ceDuguje_GotFocus does, in the shared _oldValue field.
    _oldValue = cePotrazuje.EditValue
    sender.SelectAll()
  End Sub

#End Region

End Class
