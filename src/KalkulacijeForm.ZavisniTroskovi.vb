' Validates the tariff code typed into txtCarinskaTarifaA and recalculates the item's amounts
' whenever one of its edit fields is left. The central routine, PreracunZavisnihTroskova, spreads
' every cost row of zavTrDT onto the current item according to the row's TRO_CARINA mode, and its
' helpers supply each row's base and any referenced costs. zavTrDT is loaded on a pool thread by
' LoadZavisnihTroskovaStavkaAsync and swapped in on the UI thread, so recalculation only covers
' costs once that table has arrived. The rest of the code opens the MP calculation and cost
' breakdown dialogs, converts entered quantities, and fills the year and currency lookups; the
' year list is completed later by a background thread.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab.ViewInfo
Imports LineWin.modTipoviNarudzbe
Imports SDK
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports System.Data.Common
Imports DevExpress.Charts.Model
Imports DevExpress.XtraRichEdit.Commands.Internal
Imports System.Threading
Imports System.Workflow.Activities.Rules
Imports DevExpress.XtraExport.Helpers
Imports System.Deployment.Internal.CodeSigning
Imports DevExpress.XtraCharts
Imports LineWin.modPomocneFunkcije

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Carinske tarife"
    ''' <summary>
    ''' Non-empty text is looked up as a tariff: a known name is shown in the label, otherwise a
    ''' picker dialog opens; empty text only clears the label.
    ''' </summary>
    Private Sub txtCarinskaTarifa_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCarinskaTarifaA.Validating

        If Not String.IsNullOrEmpty(txtCarinskaTarifaA.Text) Then

            ' The lookup object is kept in cCarinskaTar only until the Dispose at the end of this
            ' branch, and a new one is built on every validation.
            cCarinskaTar = New classCarinskeTarife(txtCarinskaTarifaA.Text)

            If Not String.IsNullOrEmpty(cCarinskaTar.CT_NAZIV) Then
                layCarinskaTarifaLbn.Text = cCarinskaTar.CT_NAZIV
            Else
                Dim BB As New CarinskeTarifeForm()
                BB.PosiljalacVrijednost = txtCarinskaTarifaA.Text

                ' The text is non-empty here, so Substring(0, 1) has a character to read; the
                ' leading "/", "*" or "-" selects VrstaPozivaEnum.KatBr, BarKod or Naziv, and
                ' anything else selects Sifra.
                Select Case txtCarinskaTarifaA.Text.Substring(0, 1)
                    Case "/"
                        BB.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*"
                        BB.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-"
                        BB.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        BB.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select

                ' A selection in the dialog comes back through CarinskaTarifaCallback, which
                ' writes the chosen code and name into the field and the label.
                BB.SetTarifeCallBack = AddressOf CarinskaTarifaCallback
                ' Any result other than OK clears both the code and the label and sets e.Cancel,
                ' so focus stays in the field.
                If BB.ShowDialog() <> DialogResult.OK Then
                    txtCarinskaTarifaA.Text = String.Empty
                    layCarinskaTarifaLbn.Text = String.Empty

                    e.Cancel = True
                End If

                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' explicitly here.
                BB.Close()
                BB.Dispose()
            End If

            cCarinskaTar.Dispose()
        Else
            layCarinskaTarifaLbn.Text = String.Empty
        End If


    End Sub
    Private Sub CarinskaTarifaCallback(str1 As String, str2 As String, Iznos As Decimal)
        txtCarinskaTarifaA.Text = str1
        layCarinskaTarifaLbn.Text = str2

    End Sub


#End Region

#Region "IzračunôMeni"
    ''' <summary>
    ''' A leading "+" only sets jesamPlus; ceKolicina_Validating reads the flag to convert the
    ''' quantity by packages and then resets it.
    ''' </summary>
    Private Sub ceKolicina_TextChanged(sender As Object, e As EventArgs) Handles ceKolicinaA.TextChanged
        If DirectCast(sender, CalcEdit).Text.StartsWith("+") Then
            jesamPlus = True
        End If

    End Sub
    ''' <summary>
    ''' One Validated handler for all item fields; each branch recalculates only when the value
    ''' differs from myOldVrijednost.
    ''' </summary>
    Private Sub ceOVIStavki_Validated(sender As Object, e As EventArgs) Handles ceKolicinaA.Validated, ceFCA.Validated, ceNetoFCA.Validated, ceMarzaPosA.Validated, ceZavisniA.Validated, ceZavisniPosA.Validated, ceMPCA.Validated, ceVPCA.Validated, ceMarzaA.Validated, NetoFCStavka.Validated
        Dim ce As CalcEdit = DirectCast(sender, CalcEdit)

        If sender.Name = "ceFCA" Then
            If myOldVrijednost <> ce.EditValue Then
                ' The item is computed, then the costs are spread on the new net amount, then the
                ' item is computed again so it uses the rewritten ceZavisniA and ceZavisniPosA.
                PreracunStavki(sender)
                PreracunZavisnihTroskova(False)
                PreracunStavki(sender)
            End If
            ' When both selling prices are still zero, the price from lbbMPC or lbbVPC is copied
            ' in, depending on the warehouse type, and the item is recalculated from that field.
            If ceVPCA.EditValue = 0D AndAlso ceMPCA.EditValue = 0D Then
                If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                    ceMPCA.EditValue = CDec(lbbMPC.Text)
                    PreracunStavki(ceMPCA)
                Else
                    ceVPCA.EditValue = CDec(lbbVPC.Text)
                    PreracunStavki(ceVPCA)
                End If
            End If
        ElseIf sender.Name = "ceNetoFCA" Then
            If myOldVrijednost <> ce.EditValue Then
                PreracunStavki(sender)
                PreracunZavisnihTroskova(False)
                PreracunStavki(sender)
                ' After the net amount changes, the discount is reapplied through
                ' RucniResetPopusta with the current cePopustPosA value.
                RucniResetPopusta(cePopustPosA.EditValue)
            End If

        ElseIf sender.name = "NetoFCStavka" Then

            If myOldVrijednost <> ce.EditValue Then
                PreracunStavki(sender)
                PreracunZavisnihTroskova(False)
                PreracunStavki(sender)
                RucniResetPopusta(cePopustPosA.EditValue)
            End If

        ElseIf sender.name = "ceKolicinaA" Then
            If myOldVrijednost <> ce.EditValue Then
                PreracunStavki(sender)
            End If


            ' A negative quantity is highlighted in yellow when stock is zero or less, or when its
            ' absolute value exceeds stock. For example, with stock 5, -7 turns yellow and -3
            ' keeps the original colour.
            If ceKolicinaA.EditValue < 0D Then
                If ceTrenutnoStanjeLBB.EditValue > 0D Then
                    If Math.Abs(ceKolicinaA.EditValue) > ceTrenutnoStanjeLBB.EditValue Then
                        ceKolicinaA.Properties.Appearance.BackColor = Color.Yellow
                    Else
                        ceKolicinaA.Properties.Appearance.BackColor = originalBackColor
                    End If

                Else
                    ceKolicinaA.Properties.Appearance.BackColor = Color.Yellow
                End If
            Else
                ceKolicinaA.Properties.Appearance.BackColor = originalBackColor
            End If
        Else
            ' The remaining fields only trigger an item recalculation when their value has
            ' changed.
            If myOldVrijednost <> ce.EditValue Then
                PreracunStavki(sender)
            End If
        End If

    End Sub

#End Region

#Region "Zavisni troškovi"

    ''' <summary>
    ''' The click does nothing unless bMozeClickKurs_i_Zavisni is set. Each click builds a fresh
    ''' breakdown table and fills it through PreracunZavisnihTroskova(True), so the dialog shows the
    ''' current per-cost figures.
    ''' </summary>
    Private Sub lblZavisni_Click(sender As Object, e As EventArgs) Handles layZavisniPos.Click
        If bMozeClickKurs_i_Zavisni Then

            Using ZZF As New ZavTrosakJedanForm
                jedinicniZavDT = New DataTable
                jedinicniZavDT.Columns.Add("TRO_NAZIV", GetType(String))
                jedinicniZavDT.Columns.Add("KZ_PDV", GetType(Decimal))
                jedinicniZavDT.Columns.Add("KZ_IZNOS", GetType(Decimal))

                PreracunZavisnihTroskova(True)
                ZZF.xDT = jedinicniZavDT

                ZZF.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Signature of classRMSta.Artikal_ZavisniTroskoviKalk, so that it can be started with
    ''' BeginInvoke.
    ''' </summary>
    Delegate Function ZavisniDeleg(ByVal KazID As Integer) As DataTable
    ''' <summary>
    ''' Returns at once. The delegate itself is passed as the async state so the callback can call
    ''' EndInvoke on it.
    ''' </summary>
    Private Sub LoadZavisnihTroskovaStavkaAsync(ByVal KazID As Integer)
        Dim MyTroskovi As New ZavisniDeleg(AddressOf classRMSta.Artikal_ZavisniTroskoviKalk)
        MyTroskovi.BeginInvoke(KazID, New AsyncCallback(AddressOf LoadZavisnihTroskovaCallBack), MyTroskovi)

    End Sub
    ''' <summary>
    ''' Runs on a pool thread, and EndInvoke rethrows any exception from the query. While the form
    ''' has a handle, the new table is assigned on the UI thread; until then zavTrDT keeps its
    ''' previous table or Nothing.
    ''' </summary>
    Private Sub LoadZavisnihTroskovaCallBack(ByVal Rezult As IAsyncResult)
        Dim MyData As ZavisniDeleg = CType(Rezult.AsyncState, ZavisniDeleg)
        Dim novaTabela As DataTable = MyData.EndInvoke(Rezult)
        If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() zavTrDT = novaTabela)) Else zavTrDT = novaTabela

    End Sub

    ''' <summary>
    ''' bSaPunjenjemDT=True also appends one row per cost to jedinicniZavDT, which must already have
    ''' TRO_NAZIV, KZ_PDV and KZ_IZNOS columns.
    ''' </summary>
    Private Sub PreracunZavisnihTroskova(ByVal bSaPunjenjemDT As Boolean)
        Dim ix As Integer
        Dim iznosTroska As Decimal
        Dim postotakTroska As Decimal = 0
        Dim Osnovica As Decimal = 0
        Dim TotalZAvrednost As Decimal = 0
        Dim Kolicina As Decimal = ceKolicinaA.EditValue
        Dim ArtMasa As Decimal
        Dim ArtZapre As Decimal
        ArtMasa = myArtikalStruktura.MasaBruto * ceKolicinaA.EditValue
        ArtZapre = myArtikalStruktura.Zapremina * ceKolicinaA.EditValue
        Dim mogucaCarinskaTarifaRow As Boolean = True
        ' Kolicina is forced to 1 only as the divisor in the volume and mass modes; ArtMasa and
        ' ArtZapre above already used the real quantity.
        If Kolicina = 0 Then Kolicina = 1

        Dim mogucaCarinskaTarifa As classCarinskeTarife = Nothing
        If String.IsNullOrEmpty(txtCarinskaTarifaA.Text) Then
            mogucaCarinskaTarifaRow = False
        Else
            mogucaCarinskaTarifa = New classCarinskeTarife(txtCarinskaTarifaA.Text)
        End If


        ' With no cost table loaded, the whole block is skipped and ceZavisniA and ceZavisniPosA
        ' keep their old values.
        If Not zavTrDT Is Nothing Then
            ' The table is replaced by a copy sorted by TRO_ID. Rows are then processed in
            ' ascending TRO_ID, so a referenced row with a lower ID already has this pass's
            ' ZavIznos when PlusMojeEventualneOsnoviceuZavisnim reads it.
            Dim sView As New DataView(zavTrDT)
            sView.Sort = "TRO_ID"
            zavTrDT.Dispose()
            zavTrDT = sView.ToTable
            sView.Dispose()

            For ix = 0 To zavTrDT.Rows.Count - 1
                Osnovica = GetOsnovicaZavisnog(zavTrDT.Rows(ix))
                Select Case zavTrDT.Rows(ix).Item("TRO_CARINA")
                    Case 0 'Vrijednost
                        If Osnovica = 0 Then
                            postotakTroska = 0
                        Else
                            ' The net cost as a share of the row's base is applied to ceNetoFCKMA
                            ' plus referenced costs. Example: KZ_IZNOS 120, KZ_PDV 20 and base
                            ' 1000 give 0.1; with a net of 50 the amount is 5 and the percentage
                            ' 10.
                            postotakTroska = (zavTrDT.Rows(ix).Item("KZ_IZNOS") - zavTrDT.Rows(ix).Item("KZ_PDV")) / Osnovica
                        End If

                        iznosTroska = postotakTroska * (ceNetoFCKMA.EditValue + PlusMojeEventualneOsnoviceuZavisnim(zavTrDT.Rows(ix)))
                        postotakTroska = postotakTroska * 100
                    Case 1 'Količina
                        If Osnovica = 0 Then
                            postotakTroska = 0
                        Else
                            postotakTroska = ceNetoFCKMA.EditValue / Osnovica
                        End If
                        iznosTroska = postotakTroska * (ceNetoFCKMA.EditValue + PlusMojeEventualneOsnoviceuZavisnim(zavTrDT.Rows(ix)))
                        postotakTroska = postotakTroska * 100
                    Case 2 'Zapremina
                        ' The item's share of the row volume is the article volume times quantity
                        ' divided by Zapremina, or the whole cost when Zapremina is 0. Example:
                        ' net cost 200, Zapremina 10, ArtZapre 2 and quantity 4 give 200*0.2/4=10
                        ' per unit.
                        If zavTrDT.Rows(ix).Item("Zapremina") = 0 Then
                            postotakTroska = 1
                        Else
                            postotakTroska = ArtZapre / zavTrDT.Rows(ix).Item("Zapremina")
                        End If
                        iznosTroska = (zavTrDT.Rows(ix).Item("KZ_IZNOS") - zavTrDT.Rows(ix).Item("KZ_PDV"))
                        iznosTroska = ((iznosTroska + PlusMojeEventualneOsnoviceuZavisnim(zavTrDT.Rows(ix))) * postotakTroska) / Kolicina 'Treba biti za jedan VELIKI PAKET
                        postotakTroska = postotakTroska * 100

                    Case 3 'Masa
                        ' Same as the volume mode but by gross mass. Example: Masa 100, ArtMasa 25
                        ' and net cost 80 with quantity 2 give 80*0.25/2=10.
                        If zavTrDT.Rows(ix).Item("Masa") = 0D Then
                            postotakTroska = 1
                        Else
                            postotakTroska = ArtMasa / zavTrDT.Rows(ix).Item("Masa")
                        End If
                        iznosTroska = (zavTrDT.Rows(ix).Item("KZ_IZNOS") - zavTrDT.Rows(ix).Item("KZ_PDV"))
                        iznosTroska = ((iznosTroska + PlusMojeEventualneOsnoviceuZavisnim(zavTrDT.Rows(ix))) * postotakTroska) / Kolicina 'Treba biti za jedan VELIKI PAKET
                        postotakTroska = postotakTroska * 100
                    Case 4 'Carinska tarifa
                        ' The rate is CT_STOPA. For CT_NACIN 0 or 2 it is a percentage of the
                        ' base, scaled by KZ_OSNOVICA_CARINA divided by the focused header's
                        ' RMZ_FAKIZNOS (factor 1 when that is 0); otherwise it is quantity times
                        ' rate. Example: rate 10, net 50 and factor 1 give 5.
                        If mogucaCarinskaTarifaRow Then
                            postotakTroska = mogucaCarinskaTarifa.CT_STOPA
                            If mogucaCarinskaTarifa.CT_NACIN = 0 Or mogucaCarinskaTarifa.CT_NACIN = 2 Then
                                Dim factorFakIznRow As Decimal = 1
                                If GVZag.GetFocusedRowCellValue(colRMZ_FAKIZNOS) <> 0 Then
                                    factorFakIznRow = Osnovica / GVZag.GetFocusedRowCellValue(colRMZ_FAKIZNOS)
                                End If
                                iznosTroska = ((postotakTroska * (ceNetoFCKMA.EditValue + PlusMojeEventualneOsnoviceuZavisnim(zavTrDT.Rows(ix)))) / 100) * factorFakIznRow
                            Else
                                iznosTroska = Kolicina * postotakTroska
                            End If

                        Else
                            postotakTroska = 0
                            iznosTroska = 0
                        End If

                    Case 5 'Trošarina
                        ' Both the displayed figure and the amount are the article's Trosarina
                        ' value, unscaled.
                        postotakTroska = myArtikalStruktura.Trosarina
                        iznosTroska = myArtikalStruktura.Trosarina

                End Select


                If bSaPunjenjemDT Then

                    ' The percentage is stored in the KZ_PDV column of the breakdown table and the
                    ' amount in KZ_IZNOS.
                    Dim dr_Zav As DataRow = jedinicniZavDT.NewRow

                    dr_Zav.Item("TRO_NAZIV") = zavTrDT.Rows(ix).Item("TRO_NAZIV")
                    dr_Zav.Item("KZ_IZNOS") = iznosTroska
                    dr_Zav.Item("KZ_PDV") = postotakTroska
                    jedinicniZavDT.Rows.Add(dr_Zav)

                End If

                ' Stored as formatted values: the percentage to 4 decimals and the amount to gNC
                ' decimals.
                zavTrDT.Rows(ix).Item("ZavPosto") = FormatNumber(postotakTroska, 4)

                zavTrDT.Rows(ix).Item("ZavIznos") = FormatNumber(iznosTroska, gNC)

                ' Each amount is rounded with FMDec to gNC before it is summed, so the total
                ' matches the displayed per-row amounts.
                TotalZAvrednost = TotalZAvrednost + FMDec(iznosTroska, gNC)
            Next
            ceZavisniA.EditValue = TotalZAvrednost

            ' A zero net amount reports 100; otherwise the total is a percentage of the net, for
            ' example 7.5 on 50 gives 15.
            If ceNetoFCKMA.EditValue = 0 Then
                ceZavisniPosA.EditValue = FMDec(100, 4)
            Else
                ceZavisniPosA.EditValue = FMDec((ceZavisniA.EditValue / ceNetoFCKMA.EditValue) * 100, 4)
            End If
        End If

        ' The tariff object exists only when tariff text was entered, hence the Nothing check.
        If mogucaCarinskaTarifa IsNot Nothing Then mogucaCarinskaTarifa.Dispose()


    End Sub
    ''' <summary>
    ''' TRO_OSNOVICA holds a comma-separated list of TRO_IDs, and the ZavIznos of each matching
    ''' zavTrDT row is summed. Non-numeric entries, including an empty field, add nothing. Example:
    ''' "3,5" adds the amounts of rows 3 and 5.
    ''' </summary>
    Private Function PlusMojeEventualneOsnoviceuZavisnim(ByVal dr As DataRow) As Decimal

        Dim rezultat As Decimal = 0

        Dim isplitano() As String

        isplitano = dr("TRO_OSNOVICA").ToString.Split(",")
        If isplitano.Length > 0 Then
            For j As Integer = 0 To isplitano.GetLength(0) - 1
                If IsNumeric(isplitano(j).ToString) Then
                    For Each dr_zav As DataRow In zavTrDT.Select("TRO_ID=" & CInt(isplitano(j).ToString))

                        rezultat = rezultat + dr_zav("ZavIznos")

                    Next dr_zav
                End If
            Next
        End If

        Return rezultat
    End Function
    ''' <summary>
    ''' Tariff rows (TRO_CARINA 4) return KZ_OSNOVICA_CARINA directly. Other rows return their
    ''' referenced rows' costs (full KZ_IZNOS for tariff rows, KZ_IZNOS minus KZ_PDV otherwise) plus
    ''' NetoFakturnaKM less RMZ_PDVDA. Example: one reference with 30/5 and NetoFakturnaKM 1000 with
    ''' RMZ_PDVDA 0 gives 1025.
    ''' </summary>
    Private Function GetOsnovicaZavisnog(ByVal dr As DataRow) As Decimal
        Dim rezultat As Decimal = 0

        Dim isplitano() As String

        isplitano = dr("TRO_OSNOVICA").ToString.Split(",")
        If dr("TRO_CARINA") = 4 Then
            rezultat = dr("KZ_OSNOVICA_CARINA")
        Else
            If isplitano.Length > 0 Then
                For j As Integer = 0 To isplitano.GetLength(0) - 1
                    If IsNumeric(isplitano(j).ToString) Then
                        For Each dr_zav As DataRow In zavTrDT.Select("TRO_ID=" & CInt(isplitano(j).ToString))
                            If dr_zav("TRO_CARINA") = 4 Then
                                rezultat = rezultat + dr_zav("KZ_IZNOS")
                            Else
                                rezultat = rezultat + (dr_zav("KZ_IZNOS") - dr_zav("KZ_PDV"))
                            End If
                        Next dr_zav
                    End If
                Next
            End If
            If dr("RMZ_PDVDA") <> 0D Then
                rezultat = rezultat + (dr("NetoFakturnaKM") - dr("RMZ_PDVDA"))
            Else
                rezultat = rezultat + dr("NetoFakturnaKM")
            End If

        End If
        Return rezultat
    End Function

#End Region

#Region "Kalkulacija MP"
    Private Sub lblMPC_Click(sender As Object, e As EventArgs) Handles layMPC.Click
        KalkMPC()
    End Sub

    ''' <summary>
    ''' Acts only for a VeleprodajnoSkladiste with an item code entered, and passes the VPC both as
    ''' the base and as the VPC. The dialog's result table comes back through KalkMP_CallBack.
    ''' </summary>
    Private Sub KalkMPC()
        If VrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste Then
            If txtSifraA.Text <> "" Then
                Using BB As New KalkMPForm


                    BB.myStaID = staid
                    BB.myOsnovica = ceVPCA.EditValue
                    BB.myVPC = ceVPCA.EditValue
                    BB.MyPorezPos = CDec(txtPorezPosA.Text)
                    BB.myMPC = ceMPCA.EditValue
                    BB.myNC = ceNCA.EditValue
                    BB.mySifra = txtSifraA.Text
                    BB.DTCallBack = AddressOf KalkMP_CallBack

                    BB.Owner = Me.Owner
                    BB.ShowDialog(Me)
                End Using
            End If


        End If

    End Sub
    ''' <summary>
    ''' A copy named DTMP is kept, and AcceptChanges leaves its rows in the Unchanged state.
    ''' </summary>
    Private Sub KalkMP_CallBack(DT As DataTable)
        MyDTMP = New DataTable("DTMP")
        MyDTMP = DT.Copy
        MyDTMP.TableName = "DTMP"

        MyDTMP.AcceptChanges()
    End Sub
    ''' <summary>
    ''' The passed table is not read; the item grid is reloaded for the focused header's RMZ_ID.
    ''' </summary>
    Private Sub KalkMP_CallBack2(DT As DataTable)
        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
    End Sub

#End Region

#Region "Kolicina"
    ''' <summary>
    ''' A nonzero quantity is multiplied by a barcode multiplier above 1 (3 with multiplier 12
    ''' becomes 36). Otherwise, a "+" prefix or the checkbox converts it through
    ''' VratiKolicinuPoPaketima.
    ''' </summary>
    Private Sub ceKolicina_Validating(sender As Object, e As CancelEventArgs) Handles ceKolicinaA.Validating
        Dim ce As CalcEdit = DirectCast(sender, CalcEdit)
        If ce.EditValue <> 0 Then
            If myBarKodMultiplikator > 1 Then
                ce.EditValue = ce.EditValue * myBarKodMultiplikator
            Else
                If jesamPlus OrElse chkKolicinaA.Checked Then
                    ce.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifraA.Text, CDec(ce.EditValue))
                End If
            End If
            PreracunStavki(ce)
        End If

        ' Package mode is reset after every validation, so the "+" prefix or the checkbox applies
        ' to one entry only. Unchecking also runs chkKolicina_CheckedChanged.
        chkKolicinaA.Checked = False
        layKolicina.Text = LR(929)
        jesamPlus = False
    End Sub

    ''' <summary>
    ''' The label shows LR(2038) while package entry is on and LR(929) otherwise.
    ''' </summary>
    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicinaA.CheckedChanged
        If chkKolicinaA.Checked Then
            layKolicina.Text = LR(2038)
        Else
            layKolicina.Text = LR(929)
        End If
    End Sub
#End Region

#Region "Pomocne isptavke"

    Private Sub PopulateCallBack(lokalniid As Integer)
        PopulateGridStavke(lokalniid)
    End Sub
    ''' <summary>
    ''' xDTGodine is rebuilt with a single "Dnevnik" row and bound at once. When online, a
    ''' background thread runs PopulateCBOGodina, which delivers further rows to DisplayDataGodine
    ''' after binding.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim dr_godine As DataRow = xDTGodine.NewRow
        dr_godine("DD") = "Dnevnik"
        dr_godine("Naziv") = LR(2098)
        xDTGodine.Rows.Add(dr_godine)

        If gOnlineOffLine = OnlineOffLine.OnLine Then


            Dim cg As New classRMZag
            cg.ClientForm = Me
            cg.P09_RMZ_VD = vrstaDokumenta
            cg.CallClientCallback = AddressOf DisplayDataGodine
            GodineThread = New Thread(AddressOf cg.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()


        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        ' The lookup keeps its Columns collection between calls, so bDodaoGodineKol makes sure the
        ' Naziv column is added only once.
        If Not bDodaoGodineKol Then
            Dim ne As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(ne)
            bDodaoGodineKol = True
        End If

        cboGodina.EditValue = "Dnevnik"

    End Sub

    ''' <summary>
    ''' Any exception from adding the display column is swallowed, so the data binding set above
    ''' remains in place.
    ''' </summary>
    Private Sub PopulateLookUpValuta()
        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"

        Try
            Dim ne As New LookUpColumnInfo("DISPLAY", LR(710), 200)
            LookUpValuta.Properties.Columns.Add(ne)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Merges the year rows produced by the background PopulateCBOGodina call into the table
    ''' already bound to cboGodina.
    ''' </summary>
    Friend Sub DisplayDataGodine(myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub
#End Region


End Class
