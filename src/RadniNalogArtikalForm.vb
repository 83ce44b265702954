' A modal dialog for adding or editing one article line, backed by the DataRow drR that the caller
' supplies. On load it fills the price editors with defaults, or from drR when isNew is False. A
' typed code is resolved through classCjenovnik. When no article name is found, a CjenovnikForm
' picker opens. When a changed code is accepted, prices and tax are taken from the price list and
' recalculated through classRMSta. Each recalculating editor whose value changed on leaving
' triggers the same recalculation. Saving checks the required fields and the minimum margin,
' writes the values into drR and passes the row to the delegate set through SetProizvodniCallBack.
Imports LineWin.modConstants

Public Class RadniNalogArtikalForm

    ''' <summary>
    ''' When False, Load fills the editors from drR and a newly validated code keeps the row's own
    ''' prices. When True, a new code copies prices from the price list. The value is also handed to
    ''' the save callback.
    ''' </summary>
    Friend isNew As Boolean

    ''' <summary>
    ''' Holds the value a calc editor had when it got focus. It is shared by every editor in
    ''' ceStavke_GotFocus, so the comparison in ceStavke_Validated always concerns the editor that
    ''' was focused last.
    ''' </summary>
    Private oldValue As Decimal

    Friend Property StaID As Integer
    Friend Property Konto As Int16
    Friend Property VrstaSkladista As VrsteSkladista

    ''' <summary>
    ''' Read in Load for existing rows and overwritten in btnSnimi_Click. It must be set before
    ''' saving whenever a callback is assigned, new rows included.
    ''' </summary>
    Friend Property drR As DataRow

    ''' <summary>
    ''' Holds the result of the latest article lookup. It supplies the name label, the ART_NAZIV
    ''' written on save and the minimum-margin check.
    ''' </summary>
    Dim myArtikalStruktura As modConstants.ArtikalStruktura
    ''' <summary>
    ''' Holds the code as it was when txtSifra got focus. Validating and Validated both compare
    ''' against it, so an unchanged code causes no lookup and no recalculation.
    ''' </summary>
    Dim myOldSifra As String

    ''' <summary>
    ''' Receives the filled row on save. While it is Nothing, btnSnimi_Click validates but writes
    ''' nothing and leaves the dialog open.
    ''' </summary>
    Private _SetProizvodniCallBack As SetRadniNalogArtikalDelegat

    Public WriteOnly Property SetProizvodniCallBack As SetRadniNalogArtikalDelegat
        Set(value As SetRadniNalogArtikalDelegat)
            _SetProizvodniCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Resursi runs first so labels are localized before any lookup changes lblSifra.
    ''' </summary>
    Private Sub RadniNalogArtikalForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        Resursi()

        lbnSifra.Text = String.Empty

        ceKolicinaA.EditValue = FMDec(1, gK)
        ceCijenaKostanja.EditValue = FMDec(0, gNC)
        ceMarzaPosA.EditValue = FMDec(0, gZ + 1)
        ceMarzaA.EditValue = FMDec(0, gZ)
        ceVPCA.EditValue = FMDec(0, gZ)
        txtTarifa.Text = String.Empty
        txtPorezPos.EditValue = String.Empty
        txtPorez.EditValue = FMDec(0, 2)
        ceMPCA.EditValue = FMDec(0, 2)
        ceCijenaRada.EditValue = FMDec(0, 6)

        ' For an existing row, each editor is loaded from its RMS_ column and rounded with the
        ' same precision the constructor gave it.
        If isNew = False Then
            Dim dvMarza As Decimal = 0
            txtSifra.Text = drR("RMS_SIFRA")

            ceKolicinaA.EditValue = FMDec(drR("RMS_ULAZ"), gK)
            ceCijenaKostanja.EditValue = FMDec(drR("RMS_NC"), gNC)
            ceMarzaA.EditValue = FMDec(drR("RMS_MARZA"), gZ)
            ceVPCA.EditValue = FMDec(drR("RMS_VPC"), gZ)
            txtTarifa.Text = drR("RMS_TARIFA")
            txtPorezPos.Text = drR("RMS_POREZPOS")
            txtPorez.Tag = FMDec(drR("RMS_POREZ"), 10)
            txtPorez.Text = FMDec(drR("RMS_POREZ"), 2)
            ceMPCA.EditValue = FMDec(drR("RMS_MPC"), 2)
            ' The margin percent is not stored, so it is derived from the row. For example, VPC
            ' 120 and NC 100 give a margin of 20, and 20 / 100 * 100 = 20 %. A zero cost shows 100
            ' % to avoid dividing by zero.
            dvMarza = FMDec(drR("RMS_VPC"), gZ) - FMDec(drR("RMS_NC"), gNC)
            If Not ceCijenaKostanja.EditValue = 0 Then
                ceMarzaPosA.EditValue = FMDec((dvMarza / ceCijenaKostanja.EditValue) * 100, gZ + 1)
            Else
                ceMarzaPosA.EditValue = FMDec(100.0, gZ + 1)
            End If
            ceCijenaRada.EditValue = FMDec(drR("RMS_POS_UDIOZAVODA"), 6)

            ' The name is looked up again so the label and the minimum-margin rule match the
            ' stored code.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu

            deRok.EditValue = NullToDatumPrazan(drR("RMS_ROK"))

        End If


    End Sub

    ''' <summary>
    ''' Formats, masks and precision follow the global decimal settings gK, gNC and gZ. The margin
    ''' percent gets one decimal more than gZ.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ceKolicinaA.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicinaA.Properties.EditFormat.FormatString = "n" & gK
        ceKolicinaA.Properties.Mask.EditMask = "n" & gK
        ceKolicinaA.Properties.Precision = gK

        ceCijenaKostanja.Properties.DisplayFormat.FormatString = "n" & gNC
        ceCijenaKostanja.Properties.EditFormat.FormatString = "n" & gNC
        ceCijenaKostanja.Properties.Mask.EditMask = "n" & gNC
        ceCijenaKostanja.Properties.Precision = gNC

        ceMarzaPosA.Properties.DisplayFormat.FormatString = "n" & gZ + 1
        ceMarzaPosA.Properties.EditFormat.FormatString = "n" & gZ + 1
        ceMarzaPosA.Properties.Mask.EditMask = "n" & gZ + 1
        ceMarzaPosA.Properties.Precision = gZ + 1

        ceMarzaA.Properties.DisplayFormat.FormatString = "n" & gZ
        ceMarzaA.Properties.EditFormat.FormatString = "n" & gZ
        ceMarzaA.Properties.Mask.EditMask = "n" & gZ
        ceMarzaA.Properties.Precision = gZ

        ceVPCA.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPCA.Properties.EditFormat.FormatString = "n" & gZ
        ceVPCA.Properties.Mask.EditMask = "n" & gZ
        ceVPCA.Properties.Precision = gZ

        txtPorez.Properties.DisplayFormat.FormatString = "n" & 2
        txtPorez.Properties.EditFormat.FormatString = "n" & 2

        ceCijenaRada.Properties.DisplayFormat.FormatString = "n" & 6
        ceCijenaRada.Properties.EditFormat.FormatString = "n" & 6
        ceCijenaRada.Properties.Mask.EditMask = "n" & 6
        ceCijenaRada.Properties.Precision = 6

        ' The labour price editor and its label appear only when ImaLicencuLomPoslova returns
        ' True. Save writes 0 for that field otherwise.
        If ImaLicencuLomPoslova() Then
            ceCijenaRada.Visible = True
            lblCijenaRada.Visible = True
        End If

        ' Users whose Profit right is 0 cannot see cost or margin fields. Recalculation still
        ' fills those fields.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            lblCijenaKostanja.Visible = False
            ceCijenaKostanja.Visible = False
            lblMarza.Visible = False
            ceMarzaPosA.Visible = False
            ceMarzaA.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Sets every caption from the LR resource lookup by number.
    ''' </summary>
    Private Sub Resursi()

        lblSifra.Text = LR(181, -1)
        lblCijenaKostanja.Text = LR(1940, -1)
        lblKolicina.Text = LR(929, -1)
        lblMarza.Text = LR(1035, -1)
        lblVPC.Text = LR(1995, -1)
        lblTarifa.Text = LR(200, -1)
        lblMPC.Text = LR(1998, -1)
        lblCijenaRada.Text = LR(1415, -1)
        Me.Text = LR(346, -1)
        btnSnimi.Text = LR(162, 0)
        btnOtkazi.Text = LR(15, 0)
        lblRok.Text = LR(1663, -1)

    End Sub

    ''' <summary>
    ''' Records the starting code before the user edits it, then selects the text so typing replaces
    ''' it.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A single leading character switches the label to show the search mode Validating will use:
    ''' "/" for catalogue number, "*" for barcode, "-" for name, anything else for code. Clearing
    ''' the box also clears the article name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1)
                Case "*"
                    lblSifra.Text = LR(339, -1)
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    lblSifra.Text = LR(181, -1)
            End Select
        Else
            If txtSifra.Text.Length = 0 Then
                lblSifra.Text = LR(181, -1)
                lbnSifra.Text = String.Empty
            End If
        End If

    End Sub
    ''' <summary>
    ''' A changed, non-empty code is looked up. If no name comes back, the picker opens in the mode
    ''' chosen by the first character, and a selection arrives through ArtikalPuniCallBack. If a
    ''' name is found, the text is replaced with the article's own code. e.Cancel is never set, so
    ''' focus can always leave the box.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim be As DevExpress.XtraEditors.TextEdit = sender
        If be.Text <> "" Then
            If Not myOldSifra = be.EditValue Then

                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(be.Text, _Konto, True)

                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    Dim frm As New CjenovnikForm
                    frm.FilterSkladista = _Konto
                    frm.VrstaSkladista = VrstaSkladista
                    frm.SifraAkoJeIma = myArtikalStruktura.Sifra
                    frm.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
                    frm.PosiljalacVrijednost = be.Text
                    ' Substring(0, 1) is safe here because the empty case was excluded above.
                    Select Case be.Text.Substring(0, 1)
                        Case "/"
                            frm.VrstaPoziva = VrstaPozivaEnum.KatBr
                        Case "*"
                            frm.VrstaPoziva = VrstaPozivaEnum.BarKod
                        Case "-"
                            frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                        Case Else
                            frm.VrstaPoziva = VrstaPozivaEnum.Sifra
                    End Select
                    frm.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
                    ' Cancelling the picker clears the code, which later makes save report the
                    ' missing code.
                    If Not frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        txtSifra.Text = String.Empty
                        lblSifra.Text = LR(181, -1)
                        lbnSifra.Text = String.Empty
                    End If

                    ' The dialog is closed and disposed here; this form keeps only the values
                    ' passed back through the callback.
                    frm.Close()
                    frm.Dispose()
                Else
                    lblSifra.Text = LR(181, -1)
                    be.EditValue = myArtikalStruktura.Sifra
                    lbnSifra.Text = myArtikalStruktura.NazivZaLablu

                End If
            End If
        Else
            lbnSifra.Text = String.Empty
        End If


    End Sub
    ''' <summary>
    ''' Runs after Validating, so EditValue may already hold the code normalized by the lookup or
    ''' set by the picker. Prices are loaded first, then recalculated with ceCijenaKostanja as
    ''' sender so the cost-driven mode is used.
    ''' </summary>
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        Dim be As DevExpress.XtraEditors.TextEdit = sender
        If be.EditValue <> String.Empty Then
            If Not myOldSifra = be.EditValue Then
                PostaviStvariZaArtikal(be.EditValue, isNew)
                PreracunStavki(ceCijenaKostanja)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Called by CjenovnikForm when a row is chosen. It writes the code and repeats the lookup so
    ''' myArtikalStruktura describes the chosen article.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Int16, NazivZaLablu As String, LokacijaOpis As String)

        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu

    End Sub

    ''' <summary>
    ''' Reads the price-list row for the code and konto. When no row exists, prices and tax stay at
    ''' zero. Editors change only when bKompletIzmjene is True.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(Sifra As String, bKompletIzmjene As Boolean)

        Dim dvTroSarina As Decimal = 0
        Dim dvGrupa As Integer = 0
        Dim dvProizvodjac As String = String.Empty
        Dim dvGarancija As String = String.Empty
        Dim dvVelicina As String = String.Empty
        Dim dvMarka As String = String.Empty
        Dim dvBoja As String = String.Empty
        Dim dvTarifa As String = String.Empty
        Dim dvNC As Decimal = 0
        Dim dvVPC As Decimal = 0
        Dim dvMPC As Decimal = 0
        Dim dvTarPorez As Decimal = 0
        Dim dvCijenaRada As Decimal = 0

        Dim dtArtikal As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)
        If Not dtArtikal Is Nothing Then
            dvTroSarina = NullToNula(dtArtikal("ART_TROSARINA"))
            dvGrupa = NullToNula(dtArtikal("ART_GRUPA"))
            dvProizvodjac = NullToPrazno(dtArtikal("ART_PROIZVID"))
            dvGarancija = NullToPrazno(dtArtikal("ART_GARANCIJA"))
            dvVelicina = NullToPrazno(dtArtikal("ART_NAZIV2"))
            dvMarka = NullToPrazno(dtArtikal("ART_MARKA"))
            dvBoja = NullToPrazno(dtArtikal("ART_RANG"))
            dvTarifa = NullToNesto(dtArtikal("ART_TARIFA"), "E")
            dvNC = dtArtikal("SKC_NC")
            dvVPC = dtArtikal("SKC_CIJENABEZ")
            dvMPC = dtArtikal("SKC_CIJENASA")
            dvTarPorez = NullToNula(dtArtikal("TAR_POSTO"))
            dvCijenaRada = NullToNula(dtArtikal("SKC_POS_APOTEKACIJENABEZ"))
        End If
        dtArtikal = Nothing

        If bKompletIzmjene Then

            ceCijenaKostanja.EditValue = FMDec(dvNC, gNC)
            txtTarifa.EditValue = dvTarifa
            txtPorezPos.EditValue = dvTarPorez
            ceVPCA.EditValue = FMDec(dvVPC, gZ)

            ' The displayed retail price excludes dvTroSarina and is clamped at zero. For example,
            ' MPC 10 with 12 of TROSARINA gives -2, which is shown as 0.
            ceMPCA.EditValue = FMDec(dvMPC - dvTroSarina, 2)

            If CDec(ceMPCA.EditValue) < 0 Then ceMPCA.EditValue = FMDec(0, 2)

            ' The margin is VPC minus cost. For example, VPC 50 and cost 40 give a margin of 10
            ' and a percent of 10 / 40 * 100 = 25.
            ceMarzaA.EditValue = FMDec(ceVPCA.EditValue - ceCijenaKostanja.EditValue, gZ)
            If Not ceCijenaKostanja.EditValue = 0 Then
                ceMarzaPosA.EditValue = (ceMarzaA.EditValue / ceCijenaKostanja.EditValue) * 100
            Else
                ceMarzaPosA.EditValue = 100D
            End If

            Dim dvPorez As Decimal = 0
            ' In a retail warehouse the tax is taken out of the gross price: MPC 117 at 17 % gives
            ' 117 * 17 / 117 = 17. Otherwise it is added on wholesale: VPC 100 at 17 % gives 17.
            ' Tag keeps 10 decimals and Text shows 2.
            If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                dvPorez = (ceMPCA.EditValue * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100)
            Else
                dvPorez = (ceVPCA.EditValue * CDec(txtPorezPos.Text)) / 100
            End If
            txtPorez.Tag = FMDec(dvPorez, 10)
            txtPorez.Text = FMDec(dvPorez, 2)
            ceCijenaRada.EditValue = FMDec(dvCijenaRada, 6)

        End If

    End Sub

    ''' <summary>
    ''' Copies the editors into a classRMSta, lets PreracunKalkSta recompute according to which
    ''' field changed and the warehouse type, then writes cost, margin, prices and tax back. The
    ''' mode string comes from the sender's control name, so renaming an editor changes the mode
    ''' passed.
    ''' </summary>
    Private Sub PreracunStavki(sender As Object)

        Dim dvPreracun As New classRMSta

        dvPreracun.P04_RMS_ULAZ = ceKolicinaA.EditValue
        dvPreracun.P07_RMS_FC = ceCijenaKostanja.EditValue
        dvPreracun.P25_RMS_IZLAZNV = ceCijenaKostanja.EditValue
        dvPreracun.P26_RMS_IZLAZMARZAV = ceCijenaKostanja.EditValue
        dvPreracun.P27_RMS_IZLAZVPV = ceCijenaKostanja.EditValue

        dvPreracun.P28_RMS_IZLAZPOREZV = 1

        dvPreracun.P09_RMS_NC = ceCijenaKostanja.EditValue
        dvPreracun.F10_RMS_MARZAPOS = ceMarzaPosA.EditValue
        dvPreracun.P10_RMS_MARZA = ceMarzaA.EditValue
        dvPreracun.P11_RMS_VPC = ceVPCA.EditValue
        dvPreracun.P12_RMS_MPC = ceMPCA.EditValue
        dvPreracun.P13_RMS_POPUSTPOS = 0
        dvPreracun.P14_RMS_POPUSTV = 0
        dvPreracun.P18_RMS_POREZPOS = txtPorezPos.EditValue
        dvPreracun.P20_RMS_ULAZNV = 0
        dvPreracun.P08_RMS_ZAVISNI_NIV = 0
        ' The cost editor's name is translated to the mode string "cenca". Every other editor
        ' passes its own name unchanged.
        If sender.name.ToString.ToLower = "cecijenakostanja" Then
            dvPreracun.PreracunKalkSta("cenca", VrstaSkladista)
        Else
            dvPreracun.PreracunKalkSta(sender.name, VrstaSkladista)
        End If

        ceCijenaKostanja.EditValue = dvPreracun.P09_RMS_NC
        ceMarzaPosA.EditValue = dvPreracun.F10_RMS_MARZAPOS
        ceMarzaA.EditValue = dvPreracun.P10_RMS_MARZA
        ceVPCA.EditValue = dvPreracun.P11_RMS_VPC
        ceMPCA.EditValue = dvPreracun.P12_RMS_MPC
        txtPorez.EditValue = FMDec(dvPreracun.P19_RMS_POREZ, 2)
        txtPorez.Tag = FormatNumber(dvPreracun.P19_RMS_POREZ, 10)
        ' The P23_RMS_ULAZPOREZV value is kept in the editor's AccessibleDescription, rounded to 2
        ' decimals.
        txtPorez.Properties.AccessibleDescription = FormatNumber(dvPreracun.P23_RMS_ULAZPOREZV, 2)

        dvPreracun = Nothing

    End Sub

    ''' <summary>
    ''' Builds one warning listing every problem: missing code, zero quantity and unresolved article
    ''' name. The quantity line shares the first header when the code is also missing. Focus goes to
    ''' the last control recorded, so a missing name moves focus to txtSifra even when quantity is
    ''' zero.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        Dim msg As String = ""
        Dim ctrlStr As Control = Nothing

        Dim dvBilder As New System.Text.StringBuilder

        If String.IsNullOrEmpty(txtSifra.Text) Then
            dvBilder.AppendLine(LR(176, -1))
            dvBilder.AppendLine(" - " & lblSifra.Text)
            ctrlStr = txtSifra
        End If
        If ceKolicinaA.EditValue = 0 Then
            If dvBilder.Length = 0 Then
                dvBilder.AppendLine(LR(176, -1))
                ctrlStr = ceKolicinaA
            End If
            dvBilder.AppendLine(" - " & lblKolicina.Text)
        End If
        If String.IsNullOrEmpty(lbnSifra.Text) Then
            dvBilder.AppendLine(LR(177, -1))
            dvBilder.AppendLine(" - " & lblSifra.Text)
            ctrlStr = txtSifra
        End If

        msg = dvBilder.ToString
        If Not String.IsNullOrWhiteSpace(msg) Then
            WarningMessage(msg & vbNewLine & LR(352, -1))
            ctrlStr.Focus()
        Else
            ' The minimum-margin check applies only when MinimalnaMarza is non-zero and the
            ' article Vrsta is not "347". A lower margin percent blocks saving.
            If myArtikalStruktura.MinimalnaMarza <> 0 AndAlso Not myArtikalStruktura.Vrsta = "347" Then
                If ceMarzaPosA.EditValue < myArtikalStruktura.MinimalnaMarza Then
                    WarningMessage(LR(1157, -1))
                    ceMarzaPosA.Focus()
                    Exit Sub
                End If
            End If

            If Not _SetProizvodniCallBack Is Nothing Then
                drR("RMS_ID") = StaID
                drR("RMS_SIFRA") = txtSifra.Text
                drR("ART_NAZIV") = myArtikalStruktura.Naziv
                drR("RMS_ULAZ") = FMDec(ceKolicinaA.EditValue, gK)
                drR("RMS_NC") = FMDec(ceCijenaKostanja.EditValue, gNC)
                drR("RMS_MARZA") = FMDec(ceMarzaA.EditValue, gZ)
                drR("RMS_VPC") = FMDec(ceVPCA.EditValue, gZ)
                drR("RMS_MPC") = FMDec(ceMPCA.EditValue, 2)
                drR("RMS_TARIFA") = txtTarifa.Text
                drR("RMS_POREZPOS") = txtPorezPos.Text
                drR("RMS_POREZ") = txtPorez.Text
                If ceCijenaRada.Visible Then
                    drR("RMS_POS_UDIOZAVODA") = FMDec(ceCijenaRada.EditValue, 6)
                Else
                    drR("RMS_POS_UDIOZAVODA") = 0D
                End If

                ' With FEFO mode 3, the expiry date is parsed from an 11-character code by
                ' clsFEFO3, and any other code length stores an empty string. Otherwise the date
                ' editor is used, with an empty string when it is blank.
                If GetFirma.PracenjeFEFO = 3 Then
                    If txtSifra.Text.Length = 11 Then
                        drR("RMS_ROK") = clsFEFO3.GetDateFromString(txtSifra.Text)
                    Else
                        drR("RMS_ROK") = ""
                    End If
                Else
                    If deRok.Text = "" Then
                        drR("RMS_ROK") = String.Empty
                    Else
                        drR("RMS_ROK") = DatToStr(deRok.EditValue)
                    End If
                End If
                ' The row is handed over together with StaID and isNew. Setting DialogResult to OK
                ' then closes the modal dialog.
                _SetProizvodniCallBack.Invoke(drR, StaID, isNew)
                DialogResult = Windows.Forms.DialogResult.OK
            End If

        End If

    End Sub

    ''' <summary>
    ''' Closes without touching drR or calling the callback.
    ''' </summary>
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Close()
    End Sub

    ''' <summary>
    ''' Also handles ceKolicinaA and ceCijenaRada, which are not in the Validated list, so changing
    ''' them does not recalculate.
    ''' </summary>
    Private Sub ceStavke_GotFocus(sender As Object, e As EventArgs) Handles ceMarzaPosA.GotFocus, ceMarzaA.GotFocus, ceKolicinaA.GotFocus, ceVPCA.GotFocus, ceMPCA.GotFocus, ceCijenaKostanja.GotFocus, ceCijenaRada.GotFocus
        sender.SelectAll()
        oldValue = DirectCast(sender, DevExpress.XtraEditors.CalcEdit).EditValue
    End Sub
    ''' <summary>
    ''' Recalculates only when the value differs from the one captured on focus, using the editor
    ''' itself as the mode source.
    ''' </summary>
    Private Sub ceStavke_Validated(sender As Object, e As EventArgs) Handles ceMarzaPosA.Validated, ceMarzaA.Validated, ceVPCA.Validated, ceMPCA.Validated, ceCijenaKostanja.Validated

        Dim dvCe As DevExpress.XtraEditors.CalcEdit = sender
        If Not oldValue = dvCe.EditValue Then
            PreracunStavki(sender)
        End If

    End Sub


End Class
