' Handles the item-entry part of an invoice form: the running invoice totals, field visibility and
' editability based on user rights, and the code text box where an article is typed, looked up and
' confirmed. The txtSifra handlers run in focus order. GotFocus saves the old code,
' EditValueChanged relabels the box from its first character, KeyDown and Validating resolve the
' article (opening a picker dialog when needed), and Validated applies it and recalculates the
' item. The pickers report the chosen article through ArtikalPuniCallBack. Everything shares the
' form's myArtikalStruktura, myOldSifra and the remembered last code and name.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSplashScreen

Partial Public Class FaktureSchedule
  Inherits XtraForm

  ''' <summary>
  ''' Shows two totals: one with tax in lblUkupnoFaktura and one without tax in lblUkupnoFakturaBez.
  ''' With izStavke True they are rebuilt from the item grid; otherwise they are taken from the
  ''' grid's column footer summaries.
  ''' </summary>
  Private Sub RuningTotalFakture(izStavke As Boolean)
    Dim i As Integer
    Dim myTotal As Decimal
    Dim myTotalBez As Decimal

    ' Both labels are reset to zero first, so they show 0.00 if the footer summaries below return
    ' Nothing.
    lblUkupnoFaktura.Text = FormatNumber(0, 2)
    lblUkupnoFakturaBez.Text = FormatNumber(0, 2)
    If izStavke = True Then
      myTotal = 0
      myTotalBez = 0
      For i = 0 To GVSta.RowCount - 1
        ' The row whose RMS_ID equals staid is the item being edited. It is skipped so that its
        ' editor values (ceIznos, ceIznosBez), added after the loop, replace its stored values
        ' instead of being counted twice.
        If GVSta.GetRowCellValue(i, colRMS_ID) <> staid Then
          ' A retail warehouse already stores the value with tax (IZLAZMPV). Otherwise the tax is
          ' built up, for example VPV 100, IZLAZ 2 and POREZ 17 give 100 + 2 * 17 = 134.
          If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
            myTotal = myTotal + GVSta.GetRowCellValue(i, colRMS_IZLAZMPV)
          Else
            myTotal = myTotal + (GVSta.GetRowCellValue(i, colRMS_IZLAZVPV) + (GVSta.GetRowCellValue(i, colRMS_IZLAZ) * GVSta.GetRowCellValue(i, colRMS_POREZ)))
          End If
          myTotalBez = myTotalBez + GVSta.GetRowCellValue(i, colRMS_IZLAZVPV)
        End If
      Next
      ' Adds the item currently in the editors. Example: stored rows 134 and 50 plus an edited
      ' item of 20 gives a total of 204.
      myTotal = myTotal + ceIznos.EditValue
      myTotalBez = myTotalBez + ceIznosBez.EditValue
      lblUkupnoFaktura.Text = FormatNumber(myTotal, 2)
      lblUkupnoFakturaBez.Text = FormatNumber(myTotalBez, 2)
    Else
      ' Footer summaries already hold the grid totals, so no loop is needed when the edited item
      ' is not part of the total.
      Dim Total As Object = colRMS_IZLAZMPV.SummaryItem.SummaryValue
      If Total IsNot Nothing Then lblUkupnoFaktura.Text = FormatNumber(Total.ToString, 2)
      Total = colRMS_IZLAZVPV.SummaryItem.SummaryValue
      If Total IsNot Nothing Then lblUkupnoFakturaBez.Text = FormatNumber(Total.ToString, 2)
    End If
  End Sub
  Private Sub RuningTotalZaKupca(izStavke As Boolean)
  End Sub
  ''' <summary>
  ''' Sums the PREUZETO column over the rows selected in selektiranO. With no selection the loop
  ''' does not run and the result is 0.
  ''' </summary>
  Private Function TotalCheckiranihPrijenosa() As Decimal
    Dim r As DataRow
    TotalCheckiranihPrijenosa = 0
    For iRow As Integer = 0 To selektiranO.SelectedCount - 1
      r = CType(selektiranO.GetSelectedRow(iRow), DataRowView).Row
      TotalCheckiranihPrijenosa = TotalCheckiranihPrijenosa + r("PREUZETO")
    Next
  End Function

  ''' <summary>
  ''' Restricts the item layout by the current user's rights in firm gFirmaGUID. Each check only
  ''' hides or locks and none re-enables, so a control locked by one rule stays locked even when a
  ''' later rule does not apply.
  ''' </summary>
  Private Sub PravaKorisnika_VidljivostPolja()
    ' Without the Profit right, the cost and margin labels are hidden. They are also removed from
    ' the layout customization form, so the user cannot bring them back there.
    If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
      LayoutStavki.HideItem(lblNC)
      LayoutStavki.HideItem(lblMarzaIznos)
      LayoutStavki.HideItem(lblMarza)
      Me.LayoutStavki.HideItem(Me.lblMarzaPosPopust)
      lblNC.ShowInCustomizationForm = False
      lblMarza.ShowInCustomizationForm = False
      lblMarzaIznos.ShowInCustomizationForm = False
      lblMarzaPosPopust.ShowInCustomizationForm = False
    End If
    If GetUser.UserRights(gFirmaGUID).Rabat_Kolicina < 1 Then
      cePopustPos.Properties.ReadOnly = True
      cePopust.Properties.ReadOnly = True
      btnPopustOpis.Enabled = False
    End If
    ' The price, margin and discount editors are locked only when the user lacks the Sistemski
    ' right and the licence check returns True.
    If GetUser.UserRights(gFirmaGUID).Sistemski < 1 AndAlso modPomocneFunkcije.ImaLicencuSofaMM Then
      ceVPC.Properties.ReadOnly = True
      ceMPC.Properties.ReadOnly = True
      ceVPCPopust.Properties.ReadOnly = True
      ceMarzaPos.Properties.ReadOnly = True
      ceMarza.Properties.ReadOnly = True
      cePopustPos.Properties.ReadOnly = True
      cePopust.Properties.ReadOnly = True
      btnPopustOpis.Enabled = False
    End If
    ' Retail invoices and retail pre-invoices always lock cePopust, whatever the rights. TabStop
    ' False also keeps it out of the tab order.
    If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
      cePopust.Properties.ReadOnly = True
      cePopust.TabStop = False
    End If
  End Sub

  ''' <summary>
  ''' Uses the spin buttons for navigation. Up sends Shift+Tab to move to the previous control, down
  ''' sends Tab, and Handled stops the editor from changing its own value.
  ''' </summary>
  Private Sub txtSifra_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles txtSifra.Spin
    If e.IsSpinUp Then
      System.Windows.Forms.SendKeys.Send("+{tab}")
    Else
      System.Windows.Forms.SendKeys.Send("{tab}")
    End If
    e.Handled = True
  End Sub
  Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
    ' Saves the code held on entry. Validating and Validated compare against it to tell whether
    ' the article actually changed.
    myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
    sender.SelectAll()
  End Sub
  ''' <summary>
  ''' The first character of the text picks the search mode shown in lblSifra. "/" flips between
  ''' code and catalogue number depending on bUnosPoKataloskom, so for example "/" in catalogue mode
  ''' shows the code label.
  ''' </summary>
  Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
    If txtSifra.Text.Length = 1 Then
      Select Case txtSifra.Text.Substring(0, 1)
        Case "/"
          If bUnosPoKataloskom Then
            lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
          Else
            lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
          End If
        Case "*"
          lblSifra.Text = LR(339, -1) ' Zamjenski kat.broj
        Case "-"
          lblSifra.Text = LR(1118, -1)  ' -Naziv
        Case "."
          lblSifra.Text = LR(2636, -1)  ' Pretraga
        Case Else
          If bUnosPoKataloskom Then
            lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
          Else
            lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
          End If
      End Select
    ElseIf txtSifra.Text.Length = 0 Then
      If bUnosPoKataloskom Then
        lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
      Else
        lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
      End If
      lbnNaziv.Text = String.Empty
      lbnKataloski.Text = String.Empty
      lbnPakovanje.Text = String.Empty
      lbnGrupa.Text = String.Empty
      lbnLokacija.Text = String.Empty
    End If
  End Sub
  ''' <summary>
  ''' PageUp opens the price list searching by code and PageDown opens it searching by name. Each is
  ''' seeded with the last code or name used. If the dialog returns something other than OK, the box
  ''' and labels are reset; a pick arrives through ArtikalPuniCallBack.
  ''' </summary>
  Private Sub txtSifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSifra.KeyDown
    Select Case e.KeyCode
      Case Keys.PageUp, Keys.Prior
        'Upsss ZAmjenski karakter % je predefinerian u qsort utility
        If String.IsNullOrWhiteSpace(myZadnjaSifra) Then
          myZadnjaSifra = "+"
        ElseIf Not String.IsNullOrWhiteSpace(txtSifra.Text) Then
          myZadnjaSifra = txtSifra.Text
        End If
        txtSifra.Text = String.Empty
        lbnNaziv.Text = String.Empty
        lbnKataloski.Text = String.Empty
        lbnPakovanje.Text = String.Empty
        lbnGrupa.Text = String.Empty
        lbnLokacija.Text = String.Empty
        Dim mCjen As CjenovnikForm
        mCjen = New CjenovnikForm
        mCjen.FilterSkladista = _Konto
        mCjen.VrstaSkladista = VrstaSkladista
        mCjen.PosiljalacVrijednost = myZadnjaSifra
        mCjen.VrstaPoziva = VrstaPozivaEnum.Sifra
        mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
        If mCjen.ShowDialog <> Windows.Forms.DialogResult.OK Then
          txtSifra.Text = String.Empty
          If bUnosPoKataloskom Then
            lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
          Else
            lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
          End If
          lbnNaziv.Text = String.Empty
          lbnKataloski.Text = String.Empty
          lbnPakovanje.Text = String.Empty
          lbnGrupa.Text = String.Empty
          lbnLokacija.Text = String.Empty
        End If
        mCjen.Close()
        mCjen.Dispose()
      Case Keys.PageDown, Keys.Next
        ' Same as PageUp, but it remembers a name and defaults to "-+". The leading "-" matches
        ' the name prefix handled in Validating.
        If String.IsNullOrWhiteSpace(myZadnjiNaziv) Then
          myZadnjiNaziv = "-+"
        ElseIf Not String.IsNullOrWhiteSpace(txtSifra.Text) Then
          myZadnjiNaziv = txtSifra.Text
        End If
        txtSifra.Text = String.Empty
        lbnNaziv.Text = String.Empty
        lbnKataloski.Text = String.Empty
        lbnPakovanje.Text = String.Empty
        lbnGrupa.Text = String.Empty
        lbnLokacija.Text = String.Empty
        Dim mCjen As CjenovnikForm
        mCjen = New CjenovnikForm
        mCjen.FilterSkladista = _Konto
        mCjen.VrstaSkladista = VrstaSkladista
        mCjen.PosiljalacVrijednost = myZadnjiNaziv
        mCjen.VrstaPoziva = VrstaPozivaEnum.Naziv
        mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
        If mCjen.ShowDialog <> Windows.Forms.DialogResult.OK Then
          txtSifra.Text = String.Empty
          If bUnosPoKataloskom Then
            lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
          Else
            lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
          End If
          lbnNaziv.Text = String.Empty
          lbnKataloski.Text = String.Empty
          lbnPakovanje.Text = String.Empty
          lbnGrupa.Text = String.Empty
          lbnLokacija.Text = String.Empty
        End If
        mCjen.Close()
        mCjen.Dispose()
    End Select
  End Sub
  ''' <summary>
  ''' Resolves the typed text to an article. Text that has not changed since GotFocus is left alone.
  ''' A failed lookup opens a picker, and cancelling the picker sets e.Cancel so focus stays in the
  ''' box. A found article is checked against the items already in the grid before it is accepted.
  ''' </summary>
  Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating
    Dim txtArtikl As TextEdit = CType(sender, TextEdit)
    If txtArtikl.Text <> "" Then
      If myOldSifra = txtArtikl.EditValue Then
      Else
        ' A "." or "," prefix skips the lookup. Clearing NazivZaLablu forces the picker branch
        ' below with the Zamjenski search type.
        If txtArtikl.Text.StartsWith(".") Or txtArtikl.Text.StartsWith(",") Then
          myArtikalStruktura.NazivZaLablu = ""
        Else
          ' In catalogue mode the "/" prefix is inverted before the lookup. "/ABC" is looked up as
          ' "ABC", "ABC" as "/ABC", and "-" or "*" text is passed unchanged.
          Dim bKatBroj As Boolean = bUnosPoKataloskom
          If bKatBroj Then
            If txtArtikl.Text.StartsWith("/") Then
              myArtikalStruktura = GetArtikalNameEx(txtArtikl.Text.Substring(1), _Konto, True)
            ElseIf txtArtikl.Text.StartsWith("-") Or txtArtikl.Text.StartsWith("*") Then
              myArtikalStruktura = GetArtikalNameEx(txtArtikl.Text, _Konto, True)
            Else
              myArtikalStruktura = GetArtikalNameEx("/" + txtArtikl.Text, _Konto, True)
            End If
          Else
            myArtikalStruktura = GetArtikalNameEx(txtArtikl.Text, _Konto, True)
          End If
        End If
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
          ' Text longer than one character that ends in "-" opens the article info form instead of
          ' the price list. Both dialogs get the same prefix-adjusted value and search type.
          If txtArtikl.Text.Length > 1 AndAlso txtArtikl.Text.EndsWith("-") Then
            Dim mCjen = New RMArtikalInfoForm
            If bUnosPoKataloskom Then
              Select Case txtArtikl.Text.Substring(0, 1)
                Case "/"
                  mCjen.prosljedjenaSifra = txtArtikl.Text.Substring(1)
                Case "-"
                  mCjen.prosljedjenaSifra = txtArtikl.Text
                Case "*"
                  mCjen.prosljedjenaSifra = txtArtikl.Text
                Case Else
                  mCjen.prosljedjenaSifra = "/" + txtArtikl.Text
              End Select
            Else
              mCjen.prosljedjenaSifra = txtArtikl.Text
            End If
            Select Case txtArtikl.Text.Substring(0, 1)
              Case "/"
                If bUnosPoKataloskom Then
                  mCjen.VrstaPoziva = VrstaPozivaEnum.Sifra
                Else
                  mCjen.VrstaPoziva = VrstaPozivaEnum.KatBr
                End If
              Case "-"
                mCjen.VrstaPoziva = VrstaPozivaEnum.Naziv
              Case "*"
                mCjen.VrstaPoziva = VrstaPozivaEnum.BarKod
              Case "."
                mCjen.VrstaPoziva = VrstaPozivaEnum.Zamjenski
              Case ","
                mCjen.VrstaPoziva = VrstaPozivaEnum.Zamjenski
              Case Else
                If bUnosPoKataloskom Then
                  mCjen.VrstaPoziva = VrstaPozivaEnum.KatBr
                Else
                  mCjen.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
            End Select
            mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
            If mCjen.ShowDialog <> Windows.Forms.DialogResult.OK Then
              txtSifra.Text = String.Empty
              If bUnosPoKataloskom Then
                lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
              Else
                lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
              End If
              lbnNaziv.Text = String.Empty
              lbnKataloski.Text = String.Empty
              lbnPakovanje.Text = String.Empty
              lbnGrupa.Text = String.Empty
              lbnLokacija.Text = String.Empty
              e.Cancel = True
            End If
            mCjen.Close()
            mCjen.Dispose()
          Else
            ' The price list gets any code the failed lookup still returned, and whether that
            ' lookup matched by barcode, alongside the typed text.
            Dim mCjen As CjenovnikForm = New CjenovnikForm
            mCjen.FilterSkladista = _Konto
            mCjen.VrstaSkladista = VrstaSkladista
            mCjen.SifraAkoJeIma = myArtikalStruktura.Sifra
            mCjen.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
            If bUnosPoKataloskom Then
              Select Case txtArtikl.Text.Substring(0, 1)
                Case "/"
                  mCjen.PosiljalacVrijednost = txtArtikl.Text.Substring(1)
                Case "-"
                  mCjen.PosiljalacVrijednost = txtArtikl.Text
                Case "*"
                  mCjen.PosiljalacVrijednost = txtArtikl.Text
                Case Else
                  mCjen.PosiljalacVrijednost = "/" + txtArtikl.Text
              End Select
            Else
              mCjen.PosiljalacVrijednost = txtArtikl.Text
            End If
            Select Case txtArtikl.Text.Substring(0, 1)
              Case "/"
                If bUnosPoKataloskom Then
                  mCjen.VrstaPoziva = VrstaPozivaEnum.Sifra
                Else
                  mCjen.VrstaPoziva = VrstaPozivaEnum.KatBr
                End If
              Case "-"
                mCjen.VrstaPoziva = VrstaPozivaEnum.Naziv
              Case "*"
                mCjen.VrstaPoziva = VrstaPozivaEnum.BarKod
              Case "."
                mCjen.VrstaPoziva = VrstaPozivaEnum.Zamjenski
              Case ","
                mCjen.VrstaPoziva = VrstaPozivaEnum.Zamjenski
              Case Else
                If bUnosPoKataloskom Then
                  mCjen.VrstaPoziva = VrstaPozivaEnum.KatBr
                Else
                  mCjen.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
            End Select
            mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
            If mCjen.ShowDialog <> Windows.Forms.DialogResult.OK Then
              txtSifra.Text = String.Empty
              If bUnosPoKataloskom Then
                lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
              Else
                lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
              End If
              lbnNaziv.Text = String.Empty
              lbnKataloski.Text = String.Empty
              lbnPakovanje.Text = String.Empty
              lbnGrupa.Text = String.Empty
              lbnLokacija.Text = String.Empty
              e.Cancel = True
            End If
            mCjen.Close()
            mCjen.Dispose()
          End If
        Else
          Dim NovaSifra As Boolean = False
          Dim iSta As Integer = 0
          ' Looks for the resolved code among the items already in the grid. The locate call's
          ' not-found result, Integer.MinValue, is mapped to -1, and any exception from the search
          ' also leaves lRow at -1.
          Dim GV_svieRoba As ColumnView = CType(GCSta.FocusedView, ColumnView)
          GV_svieRoba.BeginUpdate()
          Dim lRow As Integer = -1
          Dim c As GridColumn = GV_svieRoba.Columns("RMS_SIFRA")
          Try
            lRow = GV_svieRoba.LocateByValue(lRow, c, myArtikalStruktura.Sifra)
            If lRow = Integer.MinValue Then
              lRow = -1
            Else
              iSta = CType(GV_svieRoba.GetRowCellValue(lRow, colRMS_ID), Integer)
            End If
          Catch
          End Try
          GV_svieRoba.EndUpdate()
          ' A match counts as a duplicate for a new item. When editing, it counts only if the
          ' matching row is not the item being edited. Answering No clears the entry and keeps
          ' focus here.
          If Not lRow = -1 Then
            If isNew Then
              NovaSifra = True
            Else
              If staid = iSta Then
              Else
                NovaSifra = True
              End If
            End If
            If NovaSifra Then
              ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
              If gYesNo = ENUM_YES_NO.NO Then
                txtArtikl.EditValue = String.Empty
                lbnNaziv.Text = String.Empty
                lbnKataloski.Text = String.Empty
                lbnPakovanje.Text = String.Empty
                lbnGrupa.Text = String.Empty
                lbnLokacija.Text = String.Empty
                e.Cancel = True
                Exit Sub
              End If
            End If
          End If
          If bUnosPoKataloskom Then
            lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
          Else
            lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
          End If
          ' The box is replaced by the article's real code, so prefixed or barcode input ends up
          ' as a plain code. The barcode multiplier, discount and scanned barcode are kept for
          ' later calculation.
          txtArtikl.EditValue = myArtikalStruktura.Sifra
          myZadnjaSifra = myArtikalStruktura.Sifra
          myZadnjiNaziv = myArtikalStruktura.Naziv
          myBarKodMultiplikator = CType(myArtikalStruktura.Multiplikator, Int32)
          myBarKodPopust = myArtikalStruktura.PopustBarKoda
          myUneseniBarKod = myArtikalStruktura.BarKodPronadjeni
          lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
          lbnKataloski.Text = myArtikalStruktura.KatBr
          lbnPakovanje.Text = myArtikalStruktura.Pakovanje
          lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
          lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
          If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            ' Only invoice document types take an expiry date, and only when the article has one
            ' that is not the default date value.
            If myArtikalStruktura.RokTrajanja <> CDate(Nothing) Then
              deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
            End If
          End If

        End If

      End If
    Else
      ' Empty text clears the info labels and raises no error, so the box can be left blank.
      lbnNaziv.Text = String.Empty
      lbnKataloski.Text = String.Empty
      lbnPakovanje.Text = String.Empty
      lbnGrupa.Text = String.Empty
      lbnLokacija.Text = String.Empty
    End If
  End Sub
  ''' <summary>
  ''' Applies the resolved article to the item. For a new item the change flag passed to
  ''' PostaviStvariZaArtikal is always True; for an existing item it is True only when the code
  ''' differs from the one saved at GotFocus.
  ''' </summary>
  Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
    Dim txt As TextEdit = CType(sender, TextEdit)
    If txt.EditValue <> String.Empty Then
      If isNew Then
        PostaviStvariZaArtikal(txt.EditValue, True)
      Else
        PostaviStvariZaArtikal(txt.EditValue, myOldSifra <> txt.EditValue)
      End If
      ' Prices are recalculated only when the article changed. The retail price editor drives the
      ' calculation for a retail warehouse and the wholesale price editor otherwise.
      If myOldSifra <> txt.EditValue Then
        If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
          PreracunStavki(ceMPC)
        Else
          PreracunStavki(ceVPC)
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' Called by the picker dialogs when an article is chosen. The article is reloaded with the
  ''' chosen code as given, without the catalogue-mode prefix, and the same labels and state as in
  ''' Validating are filled.
  ''' </summary>
  Private Sub ArtikalPuniCallBack(ByVal Sifra As String,
                                 ByVal KatBr As String,
                                 ByVal Naziv As String,
                                 ByVal JM As String,
                                 ByVal Vrsta As Short, ByVal NazivZaLablu As String, LokacijaOpis As String)
    If bUnosPoKataloskom Then
      lblSifra.Text = LR(340, -1) ' Kat.Broj ili Barkod
    Else
      lblSifra.Text = LR(181, -1) ' Sifra ili Barkod
    End If
    txtSifra.Text = Sifra
    myZadnjaSifra = Sifra
    myArtikalStruktura = GetArtikalNameEx(Sifra, _Konto, True)
    lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
    lbnKataloski.Text = myArtikalStruktura.KatBr
    lbnPakovanje.Text = myArtikalStruktura.Pakovanje
    lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
    lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
    If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
      If myArtikalStruktura.RokTrajanja <> CDate(Nothing) Then
        deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
      End If
    End If
    myBarKodMultiplikator = CType(myArtikalStruktura.Multiplikator, Int32)
    myBarKodPopust = myArtikalStruktura.PopustBarKoda
    ' A picked article did not come from a scanned barcode, so the stored barcode is cleared,
    ' while the multiplier and discount are taken from the reloaded article.
    myUneseniBarKod = String.Empty
    myZadnjiNaziv = myArtikalStruktura.Naziv
  End Sub

End Class
