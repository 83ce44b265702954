' Event handlers for the invoice form's controls. The header grid can be exported to an Excel
' dialog. An item code typed into txtSifra is resolved to an article, or the user picks one from a
' lookup dialog. Price, discount, tariff and quantity editors feed PreracunStavki. The grids are
' custom-drawn to mark deleted rows, numbered rows and expiry status. Menu entries pass numeric
' operation codes to Servisi. A document can be attached to a header row: its "path/name" is kept
' in RMZ_DDC and its file type in DOCFLAG. Several handlers share form-level state, notably
' myArtikalStruktura, myOldSifra, isLoading, jesamPlus and oldValuePopustPos, so the order in
' which editor events fire matters.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraReports.UI
Imports System.Security.Cryptography
Imports DevExpress.XtraRichEdit
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.CloudRMServisi2
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Invoice kind stored as a Short; the explicit values 0, 1 and 2 matter to any code that
    ''' compares raw numbers instead of the enum names.
    ''' </summary>
    Public Enum VrsteFaktureIndex As Short
        NormalnaFaktura = 0
        AvansnaFaktura = 1
        ReklamiranaFaktura = 2
    End Enum

    Public Delegate Sub ExecuteDelegat(ByVal iTip As Short, ByVal zaSifru As String)
    Public Delegate Sub ToDoDelegat()
    Private Delegate Sub UpdateUIDelegat(ByVal Param1 As Short, ByVal Param2 As String)


    ''' <summary>
    ''' Copies the header grid into a KIF table and opens ExportToExcelForm on it. Every column is
    ''' typed String, so dates and amounts reach the export already formatted by the current culture
    ''' rather than as raw values.
    ''' </summary>
    Private Sub btnExportExcelKIF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportExcelKIF.ItemClick
        Dim intI As Integer = 0
        Dim dt As New DataTable("KIF")
        dt.Columns.Add("KUPAC", GetType(System.String))
        dt.Columns.Add("FAKTURA", GetType(System.String))
        dt.Columns.Add("DATUM", GetType(System.String))
        dt.Columns.Add("DPO", GetType(System.String))
        dt.Columns.Add("IZNOS", GetType(System.String))
        dt.Columns.Add("OSNOVICA", GetType(System.String))
        dt.Columns.Add("PDV", GetType(System.String))
        dt.AcceptChanges()

        Dim dtRow As DataRow
        ' The data row handles 0 to DataRowCount - 1; group rows have negative handles and are not in this range.
        For intI = 0 To GVZag.DataRowCount - 1
            ' Rows with a blank partner are left out of the export.
            If modPomocneFunkcije.NullToPrazno(GVZag.GetRowCellValue(intI, colRMZ_PARTNER)).Trim <> "" Then
                dtRow = dt.NewRow
                dtRow.Item("KUPAC") = GVZag.GetRowCellValue(intI, colRMZ_PARTNER)
                dtRow.Item("FAKTURA") = GVZag.GetRowCellValue(intI, colRMZ_DOK)
                ' Both date columns go through CDate, so each exported row needs a date in
                ' RMZ_DATDOK and RMZ_DPO.
                dtRow.Item("DATUM") = FormatDateTime(CDate(GVZag.GetRowCellValue(intI, colRMZ_DATDOK)), DateFormat.ShortDate)
                dtRow.Item("DPO") = FormatDateTime(CDate(GVZag.GetRowCellValue(intI, colRMZ_DPO)), DateFormat.ShortDate)
                dtRow.Item("IZNOS") = FormatNumber(GVZag.GetRowCellValue(intI, colMPV), 2)
                dtRow.Item("OSNOVICA") = FormatNumber(GVZag.GetRowCellValue(intI, colVPV), 2)
                ' VAT is the difference between the gross and net totals, e.g. MPV 117.00 and VPV
                ' 100.00 give PDV 17.00.
                dtRow.Item("PDV") = FormatNumber(CDec(GVZag.GetRowCellValue(intI, colMPV)) - CDec(GVZag.GetRowCellValue(intI, colVPV)), 2)
                dt.Rows.Add(dtRow)
            End If
        Next

        ' Marks the added rows as unchanged before the table is handed to the export form.
        dt.AcceptChanges()

        Dim myShowExportDialog = New ExportToExcelForm With {
            .myFileName = "Export_KIF", .inDT = dt
        }
        ' Shown modeless, so this handler returns while the export form stays open.
        myShowExportDialog.Show()

    End Sub

    ''' <summary>
    ''' Flips the indicator column on both grids independently; each keeps its own state rather than
    ''' being set to a common value.
    ''' </summary>
    Private Sub btnIndikator_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnIndikator.ItemClick
        GVZag.OptionsView.ShowIndicator = Not GVZag.OptionsView.ShowIndicator
        GVSta.OptionsView.ShowIndicator = Not GVSta.OptionsView.ShowIndicator
    End Sub

    ''' <summary>
    ''' Draws the print header. The form title goes in a centred, navy, 14pt box starting a quarter
    ''' of the page width plus 40 and spanning half the page width; on an 800-wide page that box
    ''' starts at x 240 and is 400 wide. The company name sits top-left in a 150x25 box.
    ''' </summary>
    Private Sub PrintableComponentLink1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        Dim textBrick As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(NaslovForme, System.Drawing.Color.Navy, New System.Drawing.RectangleF((CLng(e.Graph.ClientPageSize.Width) \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textBrick.Font = New System.Drawing.Font("Tahoma", 14, System.Drawing.FontStyle.Bold)
        textBrick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(System.Drawing.StringAlignment.Center)

        Dim FirmaNaziv As String = GetFirma.FirmaIme
        Dim tbrid As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(FirmaNaziv, System.Drawing.Color.Black, New System.Drawing.RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        tbrid.Font = New System.Drawing.Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular)
        tbrid.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(System.Drawing.StringAlignment.Near)
    End Sub

  ''' <summary>
  ''' Resolves the typed item code into myArtikalStruktura. If nothing is found, it opens a lookup
  ''' dialog; if the article already appears in the item grid, it asks for confirmation before
  ''' accepting it. Setting e.Cancel keeps focus in the editor. Text equal to myOldSifra is skipped,
  ''' so re-validating an unchanged code does no lookup.
  ''' </summary>
  Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
    Dim txtArtikl As TextEdit = CType(sender, TextEdit)
    If txtArtikl.Text <> "" Then
      If myOldSifra = txtArtikl.EditValue Then
      Else
        ' A leading "." or "," skips the lookup and blanks the label name, which forces the dialog
        ' branch below with the Zamjenski call type.
        If txtArtikl.Text.StartsWith(".") Or txtArtikl.Text.StartsWith(",") Then
          myArtikalStruktura.NazivZaLablu = ""
        Else
          ' In catalogue-number mode a leading "/" is toggled: "12345" is looked up as "/12345",
          ' while "/12345" is looked up as "12345". A leading "-" or "*" is passed unchanged.
          ' Outside that mode the text is passed as typed.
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
        ' An empty name means the lookup found nothing, so the user must choose an article from a
        ' dialog.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
          ' A code of more than one character that ends in "-" opens the article info form; any
          ' other unresolved code opens the price list instead.
          If txtArtikl.Text.Length > 1 AndAlso txtArtikl.Text.EndsWith("-") Then
            Dim mCjen = New RMArtikalInfoForm
            If bUnosPoKataloskom Then
              ' Builds the value handed to the dialog with the same "/" toggling used for the
              ' lookup above.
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
            ' The first character selects how the dialog searches. "/" means code in catalogue
            ' mode and catalogue number otherwise, the reverse of the unprefixed default. "-"
            ' searches by name, "*" by barcode, and "." or "," by substitute.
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
            ' The dialog fills the chosen article back through ArtikalPuniCallBack.
            mCjen.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
            ' Any result other than OK clears the code and the info labels, restores the label
            ' caption and cancels validation, so the user cannot leave with an unresolved code.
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
            ' The dialog is not in a Using block, so it is closed and disposed explicitly on both
            ' outcomes.
            mCjen.Close()
            mCjen.Dispose()
          Else
            ' The price list dialog is filtered to this form's warehouse and kind. It also
            ' receives the code and barcode flag from the failed lookup, then uses the same prefix
            ' and call-type rules as the info form branch.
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
            ' Same cancel path as the info form: on a non-OK result the editor and labels are
            ' cleared and focus stays in the code field.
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
          ' The article was found, so the code is checked for an existing row in the item grid
          ' before it is accepted.
          Dim NovaSifra As Boolean = False
          Dim iSta As Integer = 0
          Dim GV_svieRoba As ColumnView = CType(GCSta.FocusedView, ColumnView)
          ' BeginUpdate is paired with the EndUpdate after the Try block, which runs even when the
          ' lookup throws because the Catch swallows the exception.
          GV_svieRoba.BeginUpdate()
          Dim lRow As Integer = -1
          Dim c As DevExpress.XtraGrid.Columns.GridColumn = GV_svieRoba.Columns("RMS_SIFRA")
          Try
            ' Searches the RMS_SIFRA column for the resolved code; a miss returns
            ' Integer.MinValue, which is normalised to -1 below.
            lRow = GV_svieRoba.LocateByValue(lRow, c, myArtikalStruktura.Sifra)
            If lRow = Integer.MinValue Then
              lRow = -1
            Else
              iSta = CType(GV_svieRoba.GetRowCellValue(lRow, colRMS_ID), Integer)
            End If
          Catch
          End Try
          GV_svieRoba.EndUpdate()
          ' For a new item, any existing row with this code counts as a duplicate. When editing,
          ' only a row with a different ID does: editing row ID 57 with its own code gives iSta 57
          ' = staid and no prompt.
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
              ' ShowYesNo reports the answer through the global gYesNo. Answering No clears the
              ' editor and labels, cancels validation and leaves the rest of the form untouched.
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
          ' Replaces the typed text with the resolved code, so a barcode or catalogue number entry
          ' ends up showing the article code.
          txtArtikl.EditValue = myArtikalStruktura.Sifra
          myZadnjaSifra = myArtikalStruktura.Sifra
          myZadnjiNaziv = myArtikalStruktura.Naziv
          ' The barcode multiplier and discount are kept for the quantity editor.
          ' ceKolicina_Validating multiplies the entered quantity when the multiplier is above 1.
          myBarKodMultiplikator = CType(myArtikalStruktura.Multiplikator, Int32)
          myBarKodPopust = myArtikalStruktura.PopustBarKoda
          myUneseniBarKod = myArtikalStruktura.BarKodPronadjeni
          lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
          lbnKataloski.Text = myArtikalStruktura.KatBr
          lbnPakovanje.Text = myArtikalStruktura.Pakovanje
          lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
          lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
          ' The expiry date is prefilled only for retail, production and wholesale invoices, and
          ' only when the article has one. CDate(Nothing) is the default Date, which marks "no
          ' expiry".
          If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            If myArtikalStruktura.RokTrajanja <> CDate(Nothing) Then
              deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
            End If
          End If

        End If

      End If
    Else
      ' An empty code clears the info labels and lets focus leave the editor.
      lbnNaziv.Text = String.Empty
      lbnKataloski.Text = String.Empty
      lbnPakovanje.Text = String.Empty
      lbnGrupa.Text = String.Empty
      lbnLokacija.Text = String.Empty
    End If
  End Sub

  ''' <summary>
  ''' Runs only after validation succeeded. It shows article info and prepares the item fields; the
  ''' second argument is True for a new item or a changed code. Prices are then recalculated from
  ''' the retail price in a retail warehouse and from the wholesale price elsewhere, but only when
  ''' the code differs from myOldSifra.
  ''' </summary>
  Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
    Dim txt As TextEdit = CType(sender, TextEdit)
    If txt.EditValue <> String.Empty Then
      PrikaziInfoArtikla(txt.EditValue)
      If isNew Then
        PostaviStvariZaArtikal(txt.EditValue, True)
      Else
        PostaviStvariZaArtikal(txt.EditValue, myOldSifra <> txt.EditValue)
      End If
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
    ''' Turns the spin arrows into field navigation: up sends Shift+Tab to the previous field, and
    ''' down sends Tab. Setting Handled stops the spin from changing the value.
    ''' </summary>
    Private Sub ceKontrole_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles cePopust.Spin, cePopustPos.Spin, ceMPC.Spin, ceVPC.Spin, ceMarza.Spin, ceMarzaPos.Spin, ceKolicina.Spin
        If e.IsSpinUp Then
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Recalculates only when the value differs from oldVrijednostKontroleStavke, so leaving an
    ''' editor without a change does not recalculate.
    ''' </summary>
    Private Sub ceStavkeKontrole_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cePopust.Validating, ceMPC.Validating, ceVPC.Validating, ceMarza.Validating, ceMarzaPos.Validating, ceVPCPopust.Validating
        Dim wCurEdit As DevExpress.XtraEditors.CalcEdit
        wCurEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If oldVrijednostKontroleStavke <> wCurEdit.EditValue Then PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' Remembers the discount on entry so LostFocus can tell whether the user typed a new one.
    ''' </summary>
    Private Sub cePopustPos_GotFocus(sender As Object, e As EventArgs) Handles cePopustPos.GotFocus
        sender.SelectAll()
        oldValuePopustPos = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
    End Sub

    ''' <summary>
    ''' A changed discount replaces the detailed discount breakdown with a single manual entry. The
    ''' recalculation runs on every focus loss, changed or not.
    ''' </summary>
    Private Sub cePopustPos_LostFocus(sender As Object, e As EventArgs) Handles cePopustPos.LostFocus
        If oldValuePopustPos <> CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue Then
            RucniResetPopusta(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        End If
        PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' A leading "+" marks the quantity as a package count; the flag is consumed and reset in
    ''' ceKolicina_Validating.
    ''' </summary>
    Private Sub ceKolicina_TextChanged(sender As Object, e As EventArgs) Handles ceKolicina.TextChanged
        Dim wCurEdit As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If wCurEdit.Text.StartsWith("+") Then
            jesamPlus = True
        End If
    End Sub

    ''' <summary>
    ''' A zero quantity is left as typed and triggers no recalculation. A barcode multiplier above 1
    ''' takes precedence, e.g. 3 scanned with multiplier 12 becomes 36. Otherwise package conversion
    ''' applies only when "+" was typed or the package checkbox is ticked.
    ''' </summary>
    Private Sub ceKolicina_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceKolicina.Validating
        Dim wCU As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If wCU.EditValue <> 0 Then
            If myBarKodMultiplikator > 1 Then
                wCU.EditValue = wCU.EditValue * myBarKodMultiplikator
            Else
                Dim testString As String = wCU.Text
                If jesamPlus OrElse chkKolicina.Checked Then
                    wCU.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifra.Text, wCU.EditValue)
                End If
            End If
            PreracunStavki(wCU)
        End If

        ' The package checkbox, its caption and the "+" flag are reset after every validation, so
        ' package entry applies to one quantity only.
        chkKolicina.Checked = False
        lblKolicina.Text = LR(929)
        jesamPlus = False
    End Sub

    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicina.CheckedChanged
        If chkKolicina.Checked() Then
            lblKolicina.Text = LR(2038)
        Else
            lblKolicina.Text = LR(929)
        End If
    End Sub

    ''' <summary>
    ''' Ignored while the form is loading. Otherwise it shows the selected tariff's TAR_POSTO with
    ''' two decimals, using 0 when the tariff has none, and recalculates the item.
    ''' </summary>
    Private Sub LookUpTarifa_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpTarifa.EditValueChanged
        If isLoading Then Exit Sub
        Dim wPotrosnja As Decimal
        wPotrosnja = 0D
        Dim myO = LookUpTarifa.GetColumnValue("TAR_POSTO")
        If myO IsNot Nothing Then wPotrosnja = myO.ToString
        txtPorezPos.Text = FormatNumber(wPotrosnja, 2)
        PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' The Tags hold the encoded discount names and values, not the display text. The dialog edits
    ''' them and writes back through PopustiDetaljiCallBack.
    ''' </summary>
    Private Sub btnPopustOpis_Click(sender As Object, e As EventArgs) Handles btnPopustOpis.Click
        Using wForma As New FakturePopustiForm
            wForma.myPopusti = txtPopustRacunica.Tag
            wForma.myPopustiOpis = txtPopustOpis.Tag
            wForma.SetPopustiCallBack = AddressOf PopustiDetaljiCallBack
            wForma.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The four buttons share this handler. Each caption must be a whole number, which CInt turns
    ''' into the font size passed to PostaviFont.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click, SimpleButton2.Click, SimpleButton3.Click, SimpleButton4.Click
        Dim sender2 As SimpleButton = CType(sender, SimpleButton)
        PostaviFont(CInt(sender2.Text))
    End Sub

    Private Sub lbnKupac_Click(sender As Object, e As EventArgs) Handles lbnKupac.Click
        ' The partner card opens only for users whose GK right for the current company is at least
        ' 1.
        If GetUser.UserRights(gFirmaGUID).GK >= 1 Then
            Using cform As New PartnerInfoForm()
                cform.myPosiljalac = KarticePosiljalac.KarticaKupca
                cform.myPartner = txtKupac.Text
                cform.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Fills the recipient description with a template of labelled lines for the user to complete,
    ''' starting with an empty line.
    ''' </summary>
    Private Sub blbSL2_Click(sender As Object, e As EventArgs) Handles blbSL2.Click
        Dim myString As String = ""

        myString += vbNewLine
        myString += "Broj putne isprave:" & vbCrLf
        myString += "Odredišna zemlja:" & vbCrLf
        myString += "Adresa:" & vbCrLf
        myString += "Broj računa u banci:" & vbCrLf
        txtPrimalacOpis.Text = myString
    End Sub

    ''' <summary>
    ''' Same spin-to-Tab navigation as the price editors, for the text and date fields.
    ''' </summary>
    Private Sub txtPolja_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles txtGarancija.Spin, txtDodatniOpis.Spin, txtSerBr.Spin, deRokTrajanja.Spin, txtRokIsporuke.Spin
        If e.IsSpinUp = True Then
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Converts the retail price with today's rate for the focused header's currency. For example,
    ''' 10.00 at a rate of 1.95583 gives 19.5583 before FMDec(..., 2); the item is then recalculated
    ''' from the retail price.
    ''' </summary>
    Private Sub lblMPC_Click(sender As Object, e As EventArgs) Handles lblMPC.Click
        Dim dTecaj As Decimal = 0
        dTecaj = classKursnaLista.GetKursNaDatumLINQ(CType(GVZag.GetFocusedRowCellValue(colRMZ_VALUTA), String), Now, Date.MinValue)
        Dim dMpc As Decimal = 0
        dMpc = CType(ceMPC.EditValue, Decimal)
        dMpc = dMpc * dTecaj
        ceMPC.EditValue = FMDec(dMpc, 2)
        PreracunStavki(ceMPC)
    End Sub

    ''' <summary>
    ''' Same conversion for the wholesale price, but using gZ decimals instead of 2.
    ''' </summary>
    Private Sub lblVPC_Click(sender As Object, e As EventArgs) Handles lblVPC.Click
        Dim dTecaj As Decimal = 0
        dTecaj = classKursnaLista.GetKursNaDatumLINQ(CType(GVZag.GetFocusedRowCellValue(colRMZ_VALUTA), String), Now, Date.MinValue)
        Dim dvpc As Decimal = 0
        dvpc = CType(ceVPC.EditValue, Decimal)
        dvpc = dvpc * dTecaj
        ceVPC.EditValue = FMDec(dvpc, gZ)
        PreracunStavki(ceVPC)
    End Sub

    ''' <summary>
    ''' Receives the result of the discount dialog. Display forms go into the text fields, and the
    ''' raw encoded strings go into Tag, where btnPopustOpis_Click reads them for the next edit.
    ''' </summary>
    Private Sub PopustiDetaljiCallBack(ByVal nazivi As String, ByVal popusti As String, ByVal TotalPopust As Decimal)
        cePopustPos.EditValue = FMDec(TotalPopust, 2)
        txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(nazivi)
        txtPopustOpis.Tag = nazivi
        txtPopustRacunica.EditValue = classPolitike.BazaToDisplay_Broj(popusti)
        txtPopustRacunica.Tag = popusti
        PreracunStavki(cePopustPos)
    End Sub


    ''' <summary>
    ''' A zero discount clears both text and Tag. Any other value becomes a single "Osnovni" entry
    ''' in the four-part "+"-separated form, e.g. 5 gives "5.00+0.00+0.00+0.00" with the culture's
    ''' decimal sign.
    ''' </summary>
    Private Sub RucniResetPopusta(ByVal novaVrijednost As Decimal)
        If novaVrijednost = 0 Then
            txtPopustOpis.Tag = String.Empty
            txtPopustRacunica.Tag = String.Empty
            txtPopustOpis.Text = String.Empty
            txtPopustRacunica.Text = String.Empty
        Else
            txtPopustOpis.Text = "Osnovni"
            txtPopustOpis.Tag = "Osnovni+Ne+Ne+Ne"
            txtPopustRacunica.Text = FormatNumber(novaVrijednost, 2)
            txtPopustRacunica.Tag = FormatNumber(novaVrijednost, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2)
        End If
    End Sub

    ''' <summary>
    ''' These menu handlers only pass a numeric operation code to Servisi, and the code alone
    ''' selects the operation: 1 is sent both here and from cm_kopiranje.
    ''' </summary>
    Private Sub btnKopiranjeDokumenata_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKopiranjeDokumenata.ItemClick
        Servisi(1)
    End Sub

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_kopiranje.Click
        Servisi(1)
    End Sub

    Private Sub btnKopiranjeViseDokumenata_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKopiranjeViseDokumenata.ItemClick
        Servisi(19)
    End Sub

    Private Sub cm_PreuzmiNC_Click(sender As Object, e As EventArgs) Handles cm_PreuzmiNC.Click
        Servisi(9)
    End Sub

    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
        Servisi(2)
    End Sub

    Private Sub cm_SerBrStavke_Click(sender As Object, e As EventArgs) Handles cm_SerBrStavke.Click
        Servisi(11)
    End Sub

    Private Sub cm_Lokacije_Click(sender As Object, e As EventArgs) Handles cm_Lokacije.Click
        Servisi(10)
    End Sub

    Private Sub cm_LokacijeStavke_Click(sender As Object, e As EventArgs) Handles cm_LokacijeStavke.Click
        Servisi(12)
    End Sub

    Private Sub cm_UCD_Click(sender As Object, e As EventArgs) Handles cm_UCD.Click
        Servisi(13)
    End Sub

    Private Sub cm_UCDStavke_Click(sender As Object, e As EventArgs) Handles cm_UCDStavke.Click
        Servisi(14)
    End Sub

    Private Sub cm_Rokovi_Click(sender As Object, e As EventArgs) Handles cm_Rokovi.Click
        Servisi(31)
    End Sub

    Private Sub cm_RokoviStavke_Click(sender As Object, e As EventArgs) Handles cm_RokoviStavke.Click
        Servisi(23)
    End Sub

    Private Sub cm_RokoviFEFO_Click(sender As Object, e As EventArgs) Handles cm_RokoviFEFO.Click
        Servisi(24)
    End Sub

    Private Sub btnServisiPromjenaPartnera_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisiPromjenaPartnera.ItemClick
        Servisi(3)
    End Sub

    Private Sub btnNovaFakturaIzServisnihNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaFakturaIzServisnihNaloga.ItemClick
        Servisi(8)
    End Sub

    Private Sub btnNovaFakturaizRN_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaFakturaizRN.ItemClick
        Servisi(17)
    End Sub

    Private Sub btnNovaFakturaIzServisaVozila_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovaFakturaIzServisaVozila.ItemClick
        Servisi(22)
    End Sub

    Private Sub btnServisIzPrijenosnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisIzPrijenosnica.ItemClick
        Servisi(26)
    End Sub

    Private Sub btnSerisizKalkulacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerisizKalkulacija.ItemClick
        Servisi(27)
    End Sub

    Private Sub btnExportFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportFakture.ItemClick
        Servisi(18)
    End Sub

    Private Sub btnExportFakture2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportFakture2.ItemClick
        Servisi(30)
    End Sub

    Private Sub btnExportFaktureCloud_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportFaktureCloud.ItemClick
        Servisi(32)
    End Sub

    Private Sub btnImportFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportFakture.ItemClick
        Servisi(25)
    End Sub

    Private Sub btnExportJedinicneDeklaracije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportJedinicneDeklaracije.ItemClick
        Servisi(15)
    End Sub

    Private Sub btnExportKolicinskeDeklaracije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportKolicinskeDeklaracije.ItemClick
        Servisi(16)
    End Sub

    Private Sub btnExportJedinicneDeklaracijeCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportJedinicneDeklaracijeCSV.ItemClick
        Servisi(101)
    End Sub

    Private Sub btnExportKolicinskeDeklaracijeCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportKolicinskeDeklaracijeCSV.ItemClick
        Servisi(102)
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' No output letter: Printaj opens the print form for the focused document.
        Printaj(False, False, "")
    End Sub

    Private Sub cm_KontrolaRaspolozivosti_Click(sender As Object, e As EventArgs) Handles cm_KontrolaRaspolozivosti.Click
        KontrolaRaspolozivostiArtikla()
    End Sub

    ''' <summary>
    ''' In the item grid, codes of rows with a negative ID are drawn red. In FEFO mode 3, the expiry
    ''' cell is coloured as follows. An 11-character code gets a status from clsFEFO3.StatusStavke:
    ''' 0 leaves it transparent, 1 makes it orange, and any other value makes it red. A 5-character
    ''' code turns red when the article has a positive shelf life.
    ''' </summary>
    Private Sub GVSta_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" Then
            If e.RowHandle >= 0 Then
                Dim myID As Integer
                ' Option Strict Off lets the display text be assigned to an Integer by implicit
                ' conversion.
                myID = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ID)
                If myID < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            End If
        End If
        '-  se bojaju redovi za Rokove
        If e.Column.FieldName = "RMS_ROK" Then
            If GetFirma.PracenjeFEFO = 3 Then
                If e.RowHandle >= 0 Then
                    Dim sifra As String
                    Dim datDok As String
                    Dim datDok2 As String
                    Dim rok As Date
                    sifra = GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_SIFRA)
                    datDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    ' Both dates passed to StatusStavke are the focused header's document date.
                    datDok2 = datDok
                    If sifra.Length = 11 Then
                        Try
                            rok = CDate(GVSta.GetRowCellDisplayText(e.RowHandle, colRMS_ROK))
                        Catch
                            ' An expiry cell that does not parse as a date is left uncoloured.
                            e.Appearance.BackColor = Color.Transparent
                            Exit Sub
                        End Try
                        Select Case clsFEFO3.StatusStavke(sifra, CDate(datDok), CDate(datDok2), rok, 5)
                            Case 0
                                e.Appearance.BackColor = Color.Transparent
                            Case 1
                                e.Appearance.BackColor = Color.Orange
                            Case Else
                                e.Appearance.BackColor = Color.Red
                        End Select
                    ElseIf sifra.Length = 5 Then
                        Dim myArtikl As New classArtikal(sifra)
                        If Convert.ToBoolean(NullToNula(myArtikl.DaniTrajanja > 0)) Then e.Appearance.BackColor = Color.Red
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The special invalid-handle indicator is painted with a translucent red fill and a red
    ''' border. The rectangle shrinks by 1 so the border stays inside the bounds. Data rows show
    ''' 1-based numbers, so handle 0 shows "1".
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using

            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)

        End If
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    Private Sub GVSta2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta2.CustomDrawCell
        If e.Column.FieldName = "RMS_SIFRA" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVSta2.GetRowCellDisplayText(e.RowHandle, colRMS_ID2)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub GVZag_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        If e.Column.FieldName = "RMZ_DOK" AndAlso e.RowHandle >= 0 Then
            'Ako je ID<0 onda OBRISAN 
            If CInt(GVZag.GetRowCellDisplayText(e.RowHandle, colRMZ_ID)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    ''' <summary>
    ''' Ignored while loading. A data row applies the rights for its warehouse and loads its items
    ''' by header ID. When online with a non-zero contract ID, the contract items are loaded too.
    ''' Group or special rows clear the item grid.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged

        If isLoading = True Then Exit Sub

        If GVZag.FocusedRowHandle >= 0 Then

            PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))

            Dim ST_Id As Integer

            ST_Id = GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID)

            PopulateGridStavke(ST_Id)

            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim ugovorID As Decimal = NullToNula(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID))

                If ugovorID <> 0 Then

                    NapuniUgovorneStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID))

                End If

            End If

        Else

            GCSta.DataSource = Nothing

        End If

    End Sub

    ''' <summary>
    ''' The focused node is painted with system highlight colours by hand. Setting Handled stops the
    ''' default drawing from overwriting it.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Root nodes get image 0, the focused child gets 2, and other children get 1.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode = True Then
                e.NodeImageIndex = 2
            Else
                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click

    End Sub

    ''' <summary>
    ''' isLoading is set for the whole reload. This prevents re-entry and makes
    ''' GVZag_FocusedRowChanged skip while PopulateGridZaglavlja refills the headers. "Dnevnik" uses
    ''' the default background and myPRIKAZ 0; any other choice uses lemon chiffon and myPRIKAZ 1.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If Not isLoading Then
            isLoading = True
            If cboGodina.EditValue = "Dnevnik" Then
                TLV.Appearance.Empty.BackColor = _DefBGColor
                TLV.Appearance.Row.BackColor = _DefBGColor
                myPRIKAZ = 0
            Else
                TLV.Appearance.Empty.BackColor = Color.LemonChiffon
                TLV.Appearance.Row.BackColor = Color.LemonChiffon
                myPRIKAZ = 1
            End If
            PopulateGridZaglavlja()
            If GVZag.RowCount > 0 Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            Else
                ' With no headers, both item grids are cleared and the buttons are set for the
                ' empty state.
                GCSta.DataSource = Nothing
                GCSta2.DataSource = Nothing
                ButtonsEnabled("CboGodineMaksuzija")
            End If
            isLoading = False
        End If
    End Sub

    ''' <summary>
    ''' With no attachment, only attach and attach-from-temp are enabled. Once RMZ_DDC is set, only
    ''' view and delete are, so a second document cannot be attached over the first.
    ''' </summary>
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        'da ne može upisati novi dokument na već postojeći
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_NewTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_NewTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' RMZ_DDC holds "folder/name" and is split at the first "/", e.g. "arhiva/racun.pdf" gives
    ''' folder "arhiva" and name "racun.pdf". The row's reference and flag are cleared only when
    ''' DeleteDocument returns an empty error string.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            Dim errStr As String
            Dim ind As Int32 = docStr.IndexOf("/")
            Dim docArhPath As String = docStr.Substring(0, ind)
            Dim docName As String = docStr.Substring(ind + 1)

            errStr = String.Empty
            errStr = classDocumentManager.DeleteDocument(docArhPath, docName)

            If String.IsNullOrWhiteSpace(errStr) Then
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, col_DOCFLAG, 0)
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Lets the user browse for a file to attach to the focused header with kind 2. The result is
    ''' "|"-separated and only its first part is kept; a result starting with "ERROR:" changes
    ''' nothing.
    ''' </summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim currView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim ID As Integer = CInt(currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_ID))
        Dim tempFileName As String = String.Empty
        Dim naslov As String = String.Empty

        If ID <> 0 Then
            naslov = LR(80, -1) & ": " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DOK) & " (" & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DATDOK) & ")"

            tempFileName = classDocumentManager.Browse(2, ID, naslov)
            If Not String.IsNullOrWhiteSpace(tempFileName) AndAlso tempFileName.StartsWith("ERROR:") = False Then
                Dim Docs() As String
                Docs = tempFileName.Split("|")

                ' File type flag by extension: Word 6, Excel 2, PDF 4, JPG or PNG 3, ZIP or RAR 7,
                ' anything else 5. UploadIztempCallback uses the same mapping, so change both
                ' together.
                Select Case LCase(System.IO.Path.GetExtension(Docs(0).ToString))
                    Case ".doc", ".docx"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 2)
                    Case ".pdf"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 4)
                    Case ".jpg", ".png"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 3)
                    Case ".zip", ".rar"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 7)
                    Case Else
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 5)
                End Select

                currView.SetFocusedRowCellValue(colRMZ_DDC, Docs(0).ToString)

            End If

        End If

    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If

    End Sub

    Private Sub cm_Email_Click(sender As Object, e As EventArgs) Handles cm_Email.Click
        ' Excludes Int32.MinValue and the other special handle checked here, so a partner is
        ' looked up only for an actual header row.
        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            Dim mPartnerMail As String = ""

            ' Finds the partner by primary key in the cached partner table; its email may be
            ' empty.
            mPartnerMail = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Item("P_EMAIL"))

            ' Otvaranje email-a samo ako postoji email Adresa kod Partnera
            If String.IsNullOrEmpty(mPartnerMail) Then
                WarningMessage(String.Format("{0} {1} {2}", LR(1327, -1), LR(2034, -1).ToLower, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)))
                Return
            End If

            ' Poziv forme
            SlanjeEmaila_bez_i_sa_CC(mPartnerMail, "")

        End If

    End Sub

    Private Sub cm_EmailSaListom_Click(sender As Object, e As EventArgs) Handles cm_EmailSaListom.Click
        ' The CC form receives the partner's address, which may be empty, and returns the main and
        ' CC addresses through SlanjeEmailaCCCallback.
        If Not (GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            Dim mPartnerMail As String = ""

            mPartnerMail = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Item("P_EMAIL"))

            ' Poziv forme
            Using f1 As New SlanjeEmailaCCForm
                f1.PartnerToEmail = mPartnerMail
                f1.SetEmailCallBack = AddressOf SlanjeEmailaCCCallback
                f1.ShowDialog(Me)
            End Using

        End If
    End Sub

    Private Sub SlanjeEmailaCCCallback(OsnovniEMail As String, Emailovi As String)
        SlanjeEmaila_bez_i_sa_CC(OsnovniEMail, Emailovi)
    End Sub

    ''' <summary>
    ''' Creates a cancellation copy of the document by passing True to KreirajKopijuDokumenta.
    ''' </summary>
    Private Sub cm_KreirajStornoDok_Click(sender As Object, e As EventArgs) Handles cm_KreirajStornoDok.Click
        KreirajKopijuDokumenta(True)
    End Sub

    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim frm As DocManUploadTempForm
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView

        Dim L_ID As Int32 = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_ID)
        Dim l_DOC_NoviOpis As String = "D: " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) &
                                        " " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) &
                                        " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_PARTNER) & ")"
        Dim L_Prefix As String = String.Empty
        If L_ID <> 0 Then
            modPomocneFunkcije.SetHourGlass(True)
            frm = New DocManUploadTempForm() With {.NoviOpis = l_DOC_NoviOpis, .Vrsta = 2, .DocID = L_ID}
            frm.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Finds the header row by ID, searching from handle 0, and stores the document and its type
    ''' flag there. A negative result means no row matched and nothing is changed.
    ''' </summary>
    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        Dim SourceView1 As DevExpress.XtraGrid.Views.Base.ColumnView = GVZag

        Dim RedniBroj As Int32 = SourceView1.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim imeDoc As String = System.IO.Path.GetExtension(NoviDoc)
        If RedniBroj >= 0 Then
            Select Case LCase(imeDoc)
                Case ".doc", ".docx"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 2)
                Case ".pdf"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 7)
                Case Else
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 5)

            End Select
            SourceView1.SetRowCellValue(RedniBroj, colRMZ_DDC, NoviDoc)
        End If
    End Sub
End Class
