' Handles actions on the focused row of the header grid and on the item and carrier entry fields.
' Context actions run a service, call KreirajPomDok or edit a mark for the focused header, then
' refresh either the item grid or a single cell. The FEFO dialog opens only when the firm's FEFO
' setting is 3, the code has five characters and the article has a positive DaniTrajanja. The
' dialog returns the chosen code through a callback, which fills the code, expiry date and
' quantity fields. Carrier validation looks a partner up by code, or through a picker whose
' callback fills the carrier fields.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports LineWin.NoviDokumenti.ClDokumenti
Imports LineWin.clDokPromet
Imports LineWin.clFefoDokumenti
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer

Partial Public Class PrijenosniceForm

    Inherits DevExpress.XtraEditors.XtraForm

    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)
    Public Delegate Sub ToDoDelegat()
#Region "FEFO3"
    Private Sub btnFEFOUnion2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFEFOUnion2.ItemClick
        ' Leaves when the focused handle is Integer.MinValue or -2147483646, so the cell reads
        ' below run only for other handles; the next two handlers open with the same guard.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Return
        End If
        ' The item grid is reloaded after the service runs, using the focused row's id and parent
        ' id, so it shows what the service left behind.
        Servisi(PrijemniceServis.FEFOStorno)
        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)))
    End Sub
    Private Sub cm_KreirajPomDok_Click(sender As Object, e As EventArgs) Handles cm_KreirajPomDok.Click
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Return
        End If

        Dim msg As String = ""
        msg = classServisiRM.KreirajPomDok(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CShort(_vrstaDokumenta))
        ' An empty message from KreirajPomDok counts as success; any other text is shown as a
        ' warning and the OK box is skipped.
        If msg <> "" Then
            WarningMessage(msg)
            Return
        End If

        MsgBox("OK")

    End Sub
    Private Sub cm_oznaka_Click(sender As Object, e As EventArgs) Handles cm_oznaka.Click
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Return
        End If
        ' Only rights values 3 and 5 may edit the mark; any other value gets a warning and nothing
        ' changes.
        If trenutnoPravo <> 3 And trenutnoPravo <> 5 Then
            WarningMessage(LR(2169))
            Return
        End If

        Dim OznakaOstataka As String = ""
        Dim OznakaOstatakaTrenutna As String = ""

        OznakaOstatakaTrenutna = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA)).Trim
        If String.IsNullOrEmpty(OznakaOstatakaTrenutna) Then
            OznakaOstataka = InputBox("Unesite oznaku", "lorneTra-EDI", "")
        Else
            OznakaOstataka = InputBox("Izmjenite postojeću oznaku", "lorneTra-EDI", OznakaOstatakaTrenutna)
        End If

        ' InputBox returns an empty string on Cancel, and VB treats Nothing as equal to an empty
        ' string. Cancelling and entering nothing therefore both leave without writing, so an
        ' existing mark cannot be cleared here.
        If OznakaOstataka = Nothing Then Return

        OznakaOstataka = NullToPrazno(OznakaOstataka).Trim

        ' The mark is stored first and then copied into the focused cell, so the grid shows it
        ' without a reload.
        classServisiRM.Oznaka_UpisNaPostojeciDokumentPrijenosnice(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), OznakaOstataka, CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)))

        GVZag.SetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA, OznakaOstataka)
    End Sub
    Private Sub lblRokTrajanja_Click(sender As Object, e As EventArgs) Handles lblRokTrajanja.Click
        If GetFirma.PracenjeFEFO <> 3 Then Exit Sub
        If txtSifra.Text.Length <> 5 Then Exit Sub
        Dim rowArt As DataRow
        ' Find looks the code up as the primary key of the cached article table; an unknown code
        ' ends the handler silently.
        rowArt = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
        If rowArt Is Nothing Then
            Exit Sub
        End If
        If rowArt("ART_DANITRAJANJA") > 0 Then
            Sifra_Validating_FEFO3()
        End If
    End Sub
    Private Sub Sifra_Validating_FEFO3()
        Dim f As New FEFO3PregledArtikla
        f.mySifra = txtSifra.Text
        f.mySklad = _Konto
        f.myKol = CDec(ceKolicina.EditValue)
        ' The dialog reports its choice through LocalFefo3CallBack while it is open; the form is
        ' disposed once ShowDialog returns.
        f.myCallBack = New Fefo3SaveDelegat(AddressOf LocalFefo3CallBack)
        f.Owner = Me
        f.ShowDialog()
        f.Dispose()
    End Sub
    Private Sub LocalFefo3CallBack(ByVal Sifra As String, ByVal BarKod As String, ByVal Lot As String, ByVal isNew As Boolean)
        If Sifra <> "" Then
            txtSifra.Focus()
            txtSifra.Text = Sifra
            txtSifra.SelectAll()
            ' The date is parsed from the code just written into txtSifra, so the text must be set
            ' before this line; focus then moves to quantity.
            deRokTrajanja.EditValue = clsFEFO3.GetDateFromString(txtSifra.Text)
            ceKolicina.Focus()
            ceKolicina.SelectAll()
        Else
            ' An empty code from the dialog clears the code field and keeps focus there.
            txtSifra.Focus()
            txtSifra.Text = ""
        End If
        Return

    End Sub
    Private Function DaLiTrebaProvjeraKolicineFEFO3(ByVal Sifra As String) As Boolean
        Dim IspravnaKolicina As Boolean = True
        ' Returns True unless the FEFO setting is 3, the code has five characters and DaniTrajanja
        ' is above 0; a five-character code with 30 days yields False, one with 0 yields True.
        If GetFirma.PracenjeFEFO <> 3 Then Return True
        If Sifra.Length <> 5 Then Return True
        Dim NoviArtikal = New classArtikal(Sifra)
        If NoviArtikal.DaniTrajanja > 0 Then
            IspravnaKolicina = False
        End If
        NoviArtikal.Dispose()
        Return IspravnaKolicina
    End Function
#End Region


#Region "Prijevoznik"


    Private Sub txtPrevoznik_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPrevoznik.Validating

        Dim txt As TextEdit
        txt = sender
        If txt.Text = "" Then
            lbnPrevoznik.Text = ""
            Return
        End If
        cPartner = New classPartneri(txt.Text)
        If cPartner.Naziv <> "" Then
            lbnPrevoznik.Text = cPartner.Naziv
        Else  ' ako ne pronadje potrazi po nazivu ili oznaci....
            Dim f As New PartneriForm(1)
            ' A leading "-" switches the picker to search by name; otherwise it searches its
            ' default way with the typed text.
            If txt.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            f.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            f.PosiljalacVrijednost = txt.Text
            ' On any result other than OK, the field and label are cleared and validation is
            ' cancelled, which keeps focus on the carrier field; a confirmed pick is filled in by
            ' the callback.
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txt.Text = ""
                lbnPrevoznik.Text = ""
                e.Cancel = True
            End If
            f.Close()
            f.Dispose()
        End If
        ' cPartner is a form field that is reassigned on each validation and disposed here after
        ' either branch.
        cPartner.Dispose()
    End Sub
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        ' Only the code and name are used; the other partner details passed in are ignored.
        txtPrevoznik.Text = PartnerSifra
        lbnPrevoznik.Text = partnerNaziv
    End Sub
#End Region

End Class
