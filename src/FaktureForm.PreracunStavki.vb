' Handles the item-entry part of the invoice form: it fills the line editors for a chosen article,
' runs the line recalculation, keeps the invoice totals current, applies user rights to fields,
' loads tender items in the background and handles keys in the article code field.
' PostaviStvariZaArtikal fills the editors from myArtikalStruktura, a classPopust discount and,
' when the article is in dtTenderi, the tender's prices. PreracunStavki copies the editors into
' clSta, lets PreracunFaktSta recalculate from the field that changed, writes the results back and
' ends with RuningTotalFakture. NapuniUgovorneStavke empties dtTenderi and starts a thread, and
' dtTenderi gets rows again only once StavkeTenderaCallback receives a table with no message.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the line editors for article Sifra from myArtikalStruktura. When bKompletIzmjene is
    ''' False, the tender search still runs, but no field is touched.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        Dim popust As classPolitike.classPopust
        Dim bUgovorneCijene As Boolean = False
        Dim iTender As Integer = -1

        ' Case-insensitive search of the tender rows for the article. iTender keeps the matching
        ' row index for the tender price block below, and it is read only when bUgovorneCijene is
        ' True.
        If dtTenderi.Rows.Count > 0 Then
            For iTender = 0 To (dtTenderi.Rows.Count - 1)
                If CStr(dtTenderi.Rows(iTender)("UGS_SIFRA")).ToLower = Sifra.ToLower Then
                    bUgovorneCijene = True
                    Exit For
                End If
            Next
        End If

        If bKompletIzmjene = True Then
            ''PDV
            If GetFirma().USistemuPDV AndAlso bPoreskiTretmanSaPorezom = False Then
                If GetFirma().USistemuPDV Then
                    myArtikalStruktura.Tarifa = "K"
                Else
                    myArtikalStruktura.Tarifa = "A"
                End If
                myArtikalStruktura.PorezPos = 0D
            End If
            Me.txtGarancija.EditValue = myArtikalStruktura.Garancija
            Me.txtDodatniOpis.EditValue = myArtikalStruktura.DodatniOpisStavke
            Me.ceNC.EditValue = FMDec(myArtikalStruktura.NC, gNC)
            Me.lblVPCCijen.Text = "VPC:" & FormatNumber(myArtikalStruktura.VPC, gZ)
            Me.lblMPCCijen.Text = "MPC:" & FormatNumber(myArtikalStruktura.MPC, 2)
            Me.lbnMinMarza.Text = LR(2775) & ":" & FormatNumber(myArtikalStruktura.MinimalnaMarza, 2)
            Me.LookUpTarifa.EditValue = myArtikalStruktura.Tarifa
            Me.txtPorezPos.EditValue = myArtikalStruktura.PorezPos
            Dim datum As Date
            ' Joins the focused header row's document date with the current time of day, for
            ' example the document date plus 14:05:09. The string is then converted implicitly to
            ' Date and passed to classPopust.
            datum = CStr(FMDT(CDate(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)), DateFormat.ShortDate)) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now)
            ' The discount is resolved from partner, article, date, partner type, manufacturer,
            ' brand, group, rank, store type, account and the NC/VPC/MPC prices.
            popust = New classPolitike.classPopust(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PARTNER), Sifra, datum, NullToPrazno(Me.GVZag.GetFocusedRowCellValue(Me.colP_TIPPARTNERA)), myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, myArtikalStruktura.GrupaID.ToString, myArtikalStruktura.Rang, 0, VrstaSkladista, _Konto, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)

            ' Display texts go to Text/EditValue and the stored values go to Tag. The popust
            ' object is disposed only after all of them are read.
            Me.txtPopustOpis.EditValue = popust.NazivDisplay
            Me.txtPopustOpis.Tag = popust.NazivBaza
            Me.txtPopustRacunica.Text = popust.PopustDisplay
            Me.txtPopustRacunica.Tag = popust.PopustBaza
            Me.cePopustPos.EditValue = FMDec(popust.PopustUkupno, 2)
            popust.Dispose()

            ' Tender prices replace the article's VPC and MPC, and the discount below replaces the
            ' classPopust percentage.
            If bUgovorneCijene Then
                Me.ceVPC.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAVPC")), gZ)
                Me.ceMPC.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), 2)
                FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ)

                ' With type 0, UGS_POPUSTPOS_IZNOS is a percentage, and the absolute discount is
                ' VPC × percentage / 100. For example, a VPC of 200 and 5 give a discount of 10.
                If dtTenderi.Rows(iTender).Item("UGS_TIPPOPUSTA") = 0 Then
                    Me.cePopustPos.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), 2)

                    Me.cePopust.EditValue = FMDec((FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAVPC")), gZ) * FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ)) / 100, gZ)
                ElseIf dtTenderi.Rows(iTender).Item("UGS_TIPPOPUSTA") = 1 Then
                    ' With type 1, UGS_POPUSTPOS_IZNOS is an amount, and the percentage is amount
                    ' / MPC × 100. For example, 3 on an MPC of 60 gives 5%. A zero MPC sets
                    ' everything to 0 so the division never happens.
                    If FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), gZ) = 0 Then
                        Me.cePopustPos.EditValue = FMDec(0, gZ)
                        Me.cePopustPos.Tag = FMDec(0, gZ)

                        Me.cePopust.EditValue = FMDec(0, gZ)
                    Else
                        Me.cePopustPos.EditValue = FMDec((FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ) / FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), gZ) * 100), 2)
                        ' Tag keeps the unformatted percentage, while EditValue shows it at 2
                        ' decimals.
                        Me.cePopustPos.Tag = (FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ) / FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), gZ) * 100)
                        Me.cePopust.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ)
                    End If
                End If
                ' The tender wins over the classPopust description, so the description and
                ' calculation text are overwritten here.
                Me.txtPopustOpis.Text = "Tender"
                Me.txtPopustRacunica.Text = CStr(Me.cePopustPos.EditValue)
            Else
                ' Tender rows exist but none of them is for this article, so the user is warned
                ' and the regular prices are used.
                If dtTenderi.Rows.Count > 0 Then
                    WarningMessage(LR(3291))
                End If
                Me.ceVPC.EditValue = myArtikalStruktura.VPC
                Me.ceMPC.EditValue = FMDec(myArtikalStruktura.MPC, 2)
                Me.cePOSUdioZavoda.EditValue = FMDec(myArtikalStruktura.FiksnaCijena, 2)

                ' A negative MPC from the article data is shown as 0.
                If CDec(Me.ceMPC.EditValue) < 0 Then
                    Me.ceMPC.EditValue = FMDec(0, 2)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' sender's Name tells PreracunFaktSta which field the user changed, so that field drives the
    ''' recalculation of the others. Every editor is read into clSta first and written back from it
    ''' afterwards.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)
        With clSta
            .P03_RMS_SIFRA = CStr(Me.txtSifra.EditValue)
            .P05_RMS_IZLAZ = CDec(Me.ceKolicina.EditValue)
            .P09_RMS_NC = CDec(Me.ceNC.EditValue)
            .F10_RMS_MARZAPOS = CDec(Me.ceMarzaPos.EditValue)
            .P10_RMS_MARZA = CDec(Me.ceMarza.EditValue)
            .P11_RMS_VPC = CDec(Me.ceVPC.EditValue)
            .P12_RMS_MPC = CDec(Me.ceMPC.EditValue)
            .P13_RMS_POPUSTPOS = CDec(Me.cePopustPos.EditValue)
            .P14_RMS_POPUSTV = CDec(Me.cePopust.EditValue)
            ' NullToNesto is given "17" as the substitute for the tax rate editor's value.
            .P18_RMS_POREZPOS = CDec(NullToNesto(Me.txtPorezPos.EditValue, "17"))

            Dim tmpIzlaznaCijenaVPC As Decimal
            Dim tmpIzlaznaCijenaMPC As Decimal

            ' Both discounted output prices start at 0 and go into PreracunFaktSta. The discounted
            ' VPC is seeded from its editor only when that editor was the one edited. Whatever
            ' values they hold after the call are shown in ceVPCPopust and ceMPCPopust.
            tmpIzlaznaCijenaVPC = 0
            tmpIzlaznaCijenaMPC = 0

            ' The sender is used late-bound here, so it must expose a Name property.
            If sender.name = "ceVPCPopust" Then
                tmpIzlaznaCijenaVPC = Me.ceVPCPopust.EditValue
            End If

            .PreracunFaktSta(sender.Name, VrstaSkladista, tmpIzlaznaCijenaVPC, tmpIzlaznaCijenaMPC)

            Me.ceMarzaPos.EditValue = .F10_RMS_MARZAPOS
            Me.ceMarza.EditValue = .P10_RMS_MARZA
            Me.ceVPC.EditValue = .P11_RMS_VPC

            Me.ceVPCPopust.EditValue = tmpIzlaznaCijenaVPC
            Me.ceMPC.EditValue = .P12_RMS_MPC
            Me.ceMPCPopust.EditValue = tmpIzlaznaCijenaMPC

            Me.cePopustPos.EditValue = .P13_RMS_POPUSTPOS
            Me.cePopust.EditValue = .P14_RMS_POPUSTV
            Me.txtPorez.EditValue = FMDec(.P19_RMS_POREZ, 2)

            ' Tag keeps the tax at 10 decimals, and AccessibleDescription carries the output tax
            ' value at 2 decimals, in addition to the 2-decimal display.
            Me.txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            Me.txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)

            ' Margin of the discounted VPC over the cost price. For example, an NC of 80 and a
            ' discounted VPC of 100 give (100 − 80) / 80 × 100 = 25. A zero NC shows 100 so that
            ' nothing is divided by zero.
            If .P09_RMS_NC <> 0 Then
                Me.ceMarzaPosPopust.EditValue = FMDec((((tmpIzlaznaCijenaVPC) - .P09_RMS_NC) / .P09_RMS_NC) * 100, gZ + 1)
            Else
                Me.ceMarzaPosPopust.EditValue = FMDec(100, gZ + 1)
            End If
            Me.ceIznosBez.EditValue = .P27_RMS_IZLAZVPV
            Me.ceIznos.EditValue = .P29_RMS_IZLAZMPV
        End With
        ' True makes the total include the line now being edited, taken from ceIznos and
        ' ceIznosBez.
        Call RuningTotalFakture(True)
    End Sub

    ''' <summary>
    ''' When izStavke is True, every grid row except the one whose RMS_ID equals staid is summed,
    ''' and then the editor amounts are added. That row therefore counts once, with its current
    ''' edited values. When izStavke is False, the grid column summaries are used.
    ''' </summary>
    Private Sub RuningTotalFakture(ByVal izStavke As Boolean)
        Dim i As Integer
        ' Labels are reset to 0 first, so a missing summary value leaves them at 0.
        Me.lblUkupnoFaktura.Text = FormatNumber(0, 2)
        Me.lblUkupnoFakturaBez.Text = FormatNumber(0, 2)

        If izStavke Then
            Dim iznos As Decimal
            Dim iznosbez As Decimal
            iznos = 0
            iznosbez = 0
            For i = 0 To (GVSta.RowCount - 1)
                If Me.GVSta.GetRowCellValue(i, Me.colRMS_ID) <> staid Then
                    ' Retail stores sum MPV directly. Other stores add quantity × per-unit tax to
                    ' VPV, so a VPV of 100, a quantity of 2 and a POREZ of 8.5 give 117.
                    If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                        iznos = iznos + Me.GVSta.GetRowCellValue(i, Me.colRMS_IZLAZMPV)
                    Else
                        iznos = iznos + (Me.GVSta.GetRowCellValue(i, Me.colRMS_IZLAZVPV) + Me.GVSta.GetRowCellValue(i, Me.colRMS_IZLAZ) * Me.GVSta.GetRowCellValue(i, Me.colRMS_POREZ))
                    End If
                    iznosbez = iznosbez + Me.GVSta.GetRowCellValue(i, Me.colRMS_IZLAZVPV)
                End If
            Next
            iznos = iznos + Me.ceIznos.EditValue
            iznosbez = iznosbez + Me.ceIznosBez.EditValue
            Me.lblUkupnoFaktura.Text = FormatNumber(iznos, 2)
            Me.lblUkupnoFakturaBez.Text = FormatNumber(iznosbez, 2)
        Else
            Dim obj As Object
            obj = Me.colRMS_IZLAZMPV.SummaryItem.SummaryValue
            If obj IsNot Nothing Then Me.lblUkupnoFaktura.Text = FormatNumber(obj.ToString, 2)
            obj = Me.colRMS_IZLAZVPV.SummaryItem.SummaryValue
            If obj IsNot Nothing Then Me.lblUkupnoFakturaBez.Text = FormatNumber(obj.ToString, 2)
        End If
    End Sub

    ''' <summary>
    ''' Applies user rights and document type to the item fields. Each rule here only hides fields
    ''' or locks them and never unlocks them, so the rules add up.
    ''' </summary>
    Private Sub PravaKorisnika_VidljivostPolja()
        If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
            ' Without profit rights, the cost and margin items are hidden. They are also removed
            ' from layout customization so the user cannot bring them back.
            Me.LayoutStavki.HideItem(Me.lblNC)
            Me.LayoutStavki.HideItem(Me.lblMarzaIznos)
            Me.LayoutStavki.HideItem(Me.lblMarza)
            Me.LayoutStavki.HideItem(Me.lblMarzaPosPopust)
            Me.lblNC.ShowInCustomizationForm = False
            Me.lblMarza.ShowInCustomizationForm = False
            Me.lblMarzaIznos.ShowInCustomizationForm = False
            Me.lblMarzaPosPopust.ShowInCustomizationForm = False
        End If

        ' Without discount rights, the discount fields are locked. In a retail store the price and
        ' margin fields are locked as well, because changing them would change the discount.
        If GetUser.UserRights(gFirmaGUID).Rabat_Kolicina < 1 Then
            Me.cePopustPos.Properties.ReadOnly = True
            Me.cePopust.Properties.ReadOnly = True
            Me.btnPopustOpis.Enabled = False
            If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                Me.ceVPC.Properties.ReadOnly = True
                Me.ceMPC.Properties.ReadOnly = True
                Me.ceVPCPopust.Properties.ReadOnly = True
                Me.ceMarzaPos.Properties.ReadOnly = True
                Me.ceMarza.Properties.ReadOnly = True
            End If
        End If

        ' Users without system rights get every price, margin and discount field locked when
        ' ImaLicencuJaldaVan returns True.
        If GetUser.UserRights(gFirmaGUID).Sistemski < 1 AndAlso ImaLicencuJaldaVan() Then
            Me.ceVPC.Properties.ReadOnly = True
            Me.ceMPC.Properties.ReadOnly = True
            Me.ceVPCPopust.Properties.ReadOnly = True
            Me.ceMarzaPos.Properties.ReadOnly = True
            Me.ceMarza.Properties.ReadOnly = True
            Me.cePopustPos.Properties.ReadOnly = True
            Me.cePopust.Properties.ReadOnly = True
            Me.btnPopustOpis.Enabled = False
        End If

        ' On retail invoices and retail pre-invoices the absolute discount cannot be edited and is
        ' skipped by Tab.
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
            Me.cePopust.Properties.ReadOnly = True
            Me.cePopust.TabStop = False
        End If

    End Sub

    ''' <summary>
    ''' dtTenderi is emptied straight away, so until the callback supplies rows,
    ''' PostaviStvariZaArtikal finds no tender and uses regular prices.
    ''' </summary>
    Private Sub NapuniUgovorneStavke(ByVal zaTender As Integer)
        dtTenderi.Clear()

        clZag = New classRMZag(Me, "StavkeTendera", MyBase.Name)

        ' A background thread does not keep the application running if the form closes while
        ' tender items are still loading.
        stavkeTenderaThread = New Thread(New ThreadStart(Sub() clZag.PovuciStavkeTendera(zaTender))) With {
            .Name = "StavkeTendera",
            .IsBackground = True
        }
        stavkeTenderaThread.Start()
    End Sub

    ''' <summary>
    ''' Receives the result of the tender load. A non-empty message is shown as a warning and leaves
    ''' dtTenderi as it is; otherwise the table replaces dtTenderi.
    ''' </summary>
    Friend Sub StavkeTenderaCallback(myDT As DataTable, msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)

            Exit Sub
        End If

        dtTenderi = myDT
    End Sub

    ''' <summary>
    ''' Spin up and spin down move focus backward and forward through simulated Shift+Tab and Tab.
    ''' Handled stops the editor's own spin from changing the value.
    ''' </summary>
    Private Sub txtSifra_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles txtSifra.Spin
        If e.IsSpinUp Then
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' Remembers the code held before editing, and selects the text so that typing replaces it.
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        ' The first character typed chooses the search mode shown in lblSifra. Only "*" widens the
        ' field to 14 characters.
        If Me.txtSifra.Text.Length = 1 Then
            Select Case Me.txtSifra.Text.Substring(0, 1)
                Case "/"
                    If bUnosPoKataloskom Then
                        Me.lblSifra.Text = LR(181)
                    Else
                        Me.lblSifra.Text = LR(340)
                    End If
                Case "*"
                    Me.lblSifra.Text = LR(339)
                    Me.txtSifra.Properties.MaxLength = 14
                Case "-"
                    Me.lblSifra.Text = LR(1118)
                Case "."
                    Me.lblSifra.Text = LR(2636)
                Case Else
                    ' bUnosPoKataloskom swaps which of the two captions is the default for plain
                    ' input.
                    If bUnosPoKataloskom Then
                        Me.lblSifra.Text = LR(340)
                    Else
                        Me.lblSifra.Text = LR(181)
                    End If
            End Select
        ElseIf Me.txtSifra.Text.Length = 0 Then
            If bUnosPoKataloskom Then
                Me.lblSifra.Text = LR(340)
            Else
                Me.lblSifra.Text = LR(181)
            End If
            Me.txtSifra.Properties.MaxLength = 13
            Me.lbnNaziv.Text = String.Empty
            Me.lbnKataloski.Text = String.Empty
            Me.lbnPakovanje.Text = String.Empty
            Me.lbnGrupa.Text = String.Empty
            Me.lbnLokacija.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' PageUp opens the price list searched by code, and PageDown opens it searched by name. A
    ''' chosen article comes back through ArtikalPuniCallBack.
    ''' </summary>
    Private Sub txtSifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSifra.KeyDown
        Select Case e.KeyCode
            Case Keys.PageUp
                ' The search seed is remembered between calls. The first time it is "+" (or "-+"
                ' for names); later it is the current text when that is not blank, and otherwise
                ' the previous seed.
                If String.IsNullOrWhiteSpace(myZadnjaSifra) Then
                    myZadnjaSifra = "+"
                Else
                    If Not String.IsNullOrWhiteSpace(Me.txtSifra.Text) Then
                        myZadnjaSifra = Me.txtSifra.Text
                    End If
                End If
                Me.txtSifra.Text = String.Empty
                Me.lbnNaziv.Text = String.Empty
                Me.lbnKataloski.Text = String.Empty
                Me.lbnPakovanje.Text = String.Empty
                Me.lbnGrupa.Text = String.Empty
                Me.lbnLokacija.Text = String.Empty
                Dim frm As CjenovnikForm
                frm = New CjenovnikForm()
                frm.FilterSkladista = _Konto
                frm.VrstaSkladista = VrstaSkladista
                frm.PosiljalacVrijednost = myZadnjaSifra
                frm.VrstaPoziva = VrstaPozivaEnum.Sifra
                frm.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
                ' Any result other than OK resets the code field, its caption, its length of 13
                ' and the info labels. The dialog is closed and disposed in either case.
                If Not frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.txtSifra.Text = String.Empty
                    If bUnosPoKataloskom Then
                        Me.lblSifra.Text = LR(340)
                    Else
                        Me.lblSifra.Text = LR(181)
                    End If
                    Me.txtSifra.Properties.MaxLength = 13
                    Me.lbnNaziv.Text = String.Empty
                    Me.lbnKataloski.Text = String.Empty
                    Me.lbnPakovanje.Text = String.Empty
                    Me.lbnGrupa.Text = String.Empty
                    Me.lbnLokacija.Text = String.Empty
                End If
                frm.Close()
                frm.Dispose()

            ' Same flow as PageUp, but searching by name with its own remembered seed.
            Case Keys.PageDown
                If String.IsNullOrWhiteSpace(myZadnjiNaziv) Then
                    myZadnjiNaziv = "-+"
                Else
                    If Not String.IsNullOrWhiteSpace(Me.txtSifra.Text) Then
                        myZadnjiNaziv = Me.txtSifra.Text
                    End If
                End If

                Me.txtSifra.Text = String.Empty
                Me.lbnNaziv.Text = String.Empty
                Me.lbnKataloski.Text = String.Empty
                Me.lbnPakovanje.Text = String.Empty
                Me.lbnGrupa.Text = String.Empty
                Me.lbnLokacija.Text = String.Empty
                Dim frmN As CjenovnikForm
                frmN = New CjenovnikForm()
                frmN.FilterSkladista = _Konto
                frmN.VrstaSkladista = VrstaSkladista
                frmN.PosiljalacVrijednost = myZadnjiNaziv
                frmN.VrstaPoziva = VrstaPozivaEnum.Naziv
                frmN.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
                If Not frmN.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.txtSifra.Text = String.Empty
                    If bUnosPoKataloskom Then
                        Me.lblSifra.Text = LR(340)
                    Else
                        Me.lblSifra.Text = LR(181)
                    End If
                    Me.txtSifra.Properties.MaxLength = 13
                    Me.lbnNaziv.Text = String.Empty
                    Me.lbnKataloski.Text = String.Empty
                    Me.lbnPakovanje.Text = String.Empty
                    Me.lbnGrupa.Text = String.Empty
                    Me.lbnLokacija.Text = String.Empty
                End If
                frmN.Close()
                frmN.Dispose()

        End Select
    End Sub

End Class
