Imports LanguageClassLib.Jezici
Imports LineSharedClassLib.classCjenovnik
Imports LineSharedClassLib.classArtikliAtributi

Imports LinePrintOffLine

Imports LineWin.LinePOSCore

Imports LinePrint80110 = LinePrintCore80110.LinePrint80110

Imports LineShared
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports LineWin.LinePOSClass
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports LinePosIoTConnection
Imports System.Runtime.Remoting.Contexts
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports LineWin.InterniRestTypes
Imports System.Windows
Imports System.Collections.Concurrent
Imports DevExpress.Data
Imports DevExpress.PivotGrid.OLAP.DataContainers
Imports System.Security.Policy

Partial Public Class POSFormV3

#Region "Ribon"
    Private Sub PodesiRibonDugmad()
        ' BeginInit and EndInit batch the changes so the ribbon is laid out once, after all
        ' Enabled flags are set.
        RibbonControl1.BeginInit()
        ' Print mode disables nearly every command. barbtnPrint, barbtnRazmjena, barbtnLyoness and
        ' barbtnKlubPotrosaca are not in this list.
        If bPrintMod Then
            Me.barBtnIzmjeni.Enabled = False
            Me.barbtnReklamirani.Enabled = False
            Me.barbtnParametri.Enabled = False
            Me.barbtnArtikalInfo.Enabled = False
            Me.barbtnTestPrintera.Enabled = False
            Me.barbtnPresjekStanja.Enabled = False
            Me.barbtnDnevniIzvjestaj.Enabled = False
            Me.barbtnUMemoriju.Enabled = False
            Me.barbtnIzMemorije.Enabled = False
            Me.barbtnNefiskalni.Enabled = False

            Me.barbtnUplateKredita.Enabled = False

            Me.barbtnPredracuni.Enabled = False

            Me.barbtnPoslovodja.Enabled = False

        Else
            Me.barBtnIzmjeni.Enabled = True
            Me.barbtnReklamirani.Enabled = True
            Me.barbtnParametri.Enabled = True
            Me.barbtnArtikalInfo.Enabled = True
            Me.barbtnTestPrintera.Enabled = True
            Me.barbtnPresjekStanja.Enabled = True
            Me.barbtnDnevniIzvjestaj.Enabled = True
            Me.barbtnUMemoriju.Enabled = True
            Me.barbtnIzMemorije.Enabled = True
            Me.barbtnNefiskalni.Enabled = True

            Me.barbtnUplateKredita.Enabled = True

            Me.barbtnPredracuni.Enabled = True

            Me.barbtnPoslovodja.Enabled = True

        End If


        ' This check runs after the print-mode block, so it decides the final state of
        ' barBtnIzmjeni: with rows in the grid it is enabled even in print mode. barbtnPrint is
        ' set only here, so print mode can be left whenever the grid has rows.
        If Me.AdvGridView.RowCount = 0 Then
            Me.barBtnIzmjeni.Enabled = False
            Me.barbtnPrint.Enabled = False
        Else
            Me.barBtnIzmjeni.Enabled = True
            Me.barbtnPrint.Enabled = True

        End If

        ' Exchange is available only on a till with a local SQL database, independent of print
        ' mode.
        If POSKasaLokalniSQL Then
            Me.barbtnRazmjena.Enabled = True
        Else
            Me.barbtnRazmjena.Enabled = False
        End If


        RibbonControl1.EndInit()

    End Sub
    Private Sub Resursi()

        Me.Text = LR(1638, -1) 'pos kasa
        Me.rpPOS.Text = LR(1638, -1)
        Me.rpgRacuni.Text = LR(1438, -1)
        Me.barBtnIzmjeni.Caption = LR(158, -1)
        Me.barbtnParametri.Caption = LR(974, -1)
        Me.barbtnPrint.Caption = LR(160, -1)
        Me.barbtnReklamirani.Caption = LR(2808, -1)
        Me.barbtnArtikalInfo.Caption = LR(2255, -1)
        Me.barbtnTestPrintera.Caption = LR(2806, -1)
        Me.barbtnPresjekStanja.Caption = LR(2804, -1)
        Me.barbtnDnevniIzvjestaj.Caption = LR(2805, -1)
        ' These captions are fixed text and are not looked up through LR.
        Me.barbtnUMemoriju.Caption = "Račun u memoriju"
        Me.barbtnIzMemorije.Caption = "Račun iz memorije"
        Me.barbtnNefiskalni.Caption = LR(2807, -1) 'nefiskalni rezim rada

        Me.barbtnPredracuni.Caption = LR(2991, -1)

        Me.barbtnUplateKredita.Caption = LR(3263, -1)

        Me.barbtnPoslovodja.Caption = "Poslovođa Prijava"

        Me.barbtnRazmjena.Caption = LR(2149, -1)

        Me.barbtnLyoness.Caption = "Lyoness"

        Me.barbtnKlubPotrosaca.Caption = "Klub Potrošača"

        Me.colRMS_SIFRA.Caption = LR(181, -1)
        Me.colART_NAZIV.Caption = LR(1118, -1)
        Me.colRMS_IZLAZ.Caption = LR(929, -1)
        Me.colRMS_MPC.Caption = LR(922, -1)
        Me.colRMS_POPUSTPOS.Caption = LR(1077, -1) & " %"
        Me.colRMS_IZLAZMPV.Caption = LR(709, -1)
        Me.colART_KATBR.Caption = LR(340, -1)

        Me.lblKupac.Text = LR(495, -1)
        ' For catalogue-number entry, the code label reuses the caption of the colART_KATBR
        ' column.
        If bUnosPoKataloskom Then
            Me.lblSifra.Text = LR(340, -1)
        Else
            Me.lblSifra.Text = LR(346, -1)
        End If
        Me.lblKolicina.Text = LR(929, -1)
        Me.lblPopust.Text = LR(1077, -1) & " %"
        Me.lblKomercijalist.Text = LR(1848, -1)
    End Sub
    Private Sub barBtnIzmjeni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnIzmjeni.ItemClick
        MsgBox("Izmjeni")
    End Sub

    Private Sub barbtnParametri_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnParametri.ItemClick
        ' Access is refused only when both the system right and the receipts right are 0. Either
        ' one being nonzero is enough.
        If GetUser().UserRights(gFirmaGUID).Sistemski = 0 AndAlso GetUser().UserRights(gFirmaGUID).Racuni = 0 Then
            WarningMessage("Nemate dovoljna prava da otvorite parametre rada!")
            Exit Sub
        End If
        ' trenutnoSistemskoPravoUPScale holds the Sistemski right of a manager logged in through
        ' barbtnPoslovodja, or -1 after a failed login.
        Dim frmUpitna As New POSFormUpitna(POSFormUpitna.Pozivalac.POSForma, trenutnoSistemskoPravoUPScale)
        frmUpitna.SetCallBack = New SetNapomeneDelegat(AddressOf ParametriProcCallBack)
        If Me.MdiParent IsNot Nothing Then
            frmUpitna.MdiParent = Me.MdiParent
            frmUpitna.Show()
        Else
            frmUpitna.Show(Me)
        End If
    End Sub

    Private Sub ParametriProcCallBack(povratniTekst As String)
        'From the POSFormUpitna!
    End Sub
    Private Sub barbtnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPrint.ItemClick
        ' Toggles print mode and reapplies the matching ribbon state.
        If Not bPrintMod Then
            bPrintMod = True
            PodesiRibonDugmad()
        Else
            bPrintMod = False
            PodesiRibonDugmad()
        End If
    End Sub

    Private Sub barbtnReklamirani_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnReklamirani.ItemClick
        MsgBox("Reklamirani")
    End Sub

    Private Sub barbtnArtikalInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnArtikalInfo.ItemClick
        ArtikalInfoProc("")
    End Sub

    Private Sub barbtnTestPrintera_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnTestPrintera.ItemClick
    End Sub

    Private Sub barbtnPresjekStanja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPresjekStanja.ItemClick
    End Sub
    Private Sub barbtnDnevniIzvjestaj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnDnevniIzvjestaj.ItemClick
    End Sub
    Private Sub barbtnUMemoriju_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnUMemoriju.ItemClick
    End Sub
    Private Sub barbtnIzMemorije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnIzMemorije.ItemClick
    End Sub

    Private Sub barbtnNefiskalni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnNefiskalni.ItemClick
        ' Image index 1 marks non-fiscal mode as on, 0 as off.
        If bNefiskalniRezim = False Then
            bNefiskalniRezim = True
            barbtnNefiskalni.LargeImageIndex = 1
            barbtnNefiskalni.ImageIndex = 1
        Else
            bNefiskalniRezim = False
            barbtnNefiskalni.LargeImageIndex = 0
            barbtnNefiskalni.ImageIndex = 0

        End If
    End Sub

    Private Sub barbtnPredracuni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPredracuni.ItemClick
    End Sub

    Private Sub barbtnPoslovodja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPoslovodja.ItemClick
        Using frmLogin As New POSFormAdminLogin()
            frmLogin.SetLogonCallback = New POSAdminLogonDelegat(AddressOf AdminLoginCallback)
            frmLogin.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' An empty sMsg means the login succeeded. The raised rights stay until the window is closed.
    ''' On failure only the system right is reset to -1, and trenutnoPravo keeps its previous value.
    ''' </summary>
    Private Sub AdminLoginCallback(logovaniUser As classUser, sMsg As String)
        If String.IsNullOrWhiteSpace(sMsg) Then
            trenutnoPravo = logovaniUser.UserRights(gFirmaGUID).ELPOS
            trenutnoSistemskoPravoUPScale = logovaniUser.UserRights(gFirmaGUID).Sistemski
            OKMessage("Nemojte zaboraviti zatvoriti POS prozor kada završite sa radom kako bi poništili svoja prava !!!")
        Else
            trenutnoSistemskoPravoUPScale = -1
        End If



    End Sub

    Private Sub barbtnRazmjena_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnRazmjena.ItemClick
    End Sub

    Private Sub barbtnUplateKredita_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnUplateKredita.ItemClick
    End Sub

    Private Sub barbtnLyoness_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnLyoness.ItemClick
    End Sub

    Private Sub barbtnKlubPotrosaca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnKlubPotrosaca.ItemClick
    End Sub

#End Region

#Region "Funkcije"
    Private Sub ArtikalInfoProc(ZaSifru As String)
        SetHourGlass(True)
        Dim frmArtikalInfo As New RMArtikalInfoForm()

        ' An empty code opens article info as a modeless browser with no callback.
        If String.IsNullOrEmpty(ZaSifru) Then
            frmArtikalInfo.VrstaPoziva = modConstants.VrstaPozivaEnum.BezOznake
            frmArtikalInfo.prosljedjenaSifra = ZaSifru
            If Me.MdiParent IsNot Nothing Then
                frmArtikalInfo.MdiParent = Me.MdiParent
                frmArtikalInfo.Show()
            Else
                frmArtikalInfo.Show(Me)
            End If
        Else
            frmArtikalInfo.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frmArtikalInfo.prosljedjenaSifra = ZaSifru
            frmArtikalInfo.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)

            ' Modal lookup for a given code: ArtikalPuniCallBack fills the code field. Any result
            ' other than OK clears the code and its label.
            Dim res As DialogResult = frmArtikalInfo.ShowDialog()
            If res <> Windows.Forms.DialogResult.OK Then
                Me.txtSifra.Text = String.Empty
                Me.lbnSifra.Text = String.Empty
            End If
            ' A form shown with ShowDialog is only hidden when closed, so it has to be disposed
            ' here.
            frmArtikalInfo.Close()
            frmArtikalInfo.Dispose()

        End If

    End Sub

    Private Sub IzmjeniProc()
    End Sub
    Private Sub PrintProc()
        MsgBox("print")
        Exit Sub
    End Sub
    Private Sub ParametriProc()
        MsgBox("Params")
        Exit Sub


    End Sub
#End Region

#Region "Callbacks"
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        Me.txtSifra.Text = Sifra
        ' The article is reloaded for this till's store, so the label shows NazivZaLablu from that
        ' lookup, not the Naziv passed in.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, GetKasa.Skladiste, True)
        Me.lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        ' CInt rounds to the nearest integer, with halves going to even: a multiplier of 2.5
        ' becomes 2.
        myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
        myBarKodPopust = myArtikalStruktura.PopustBarKoda
    End Sub
#End Region

#Region "Grid-Setup"
    Private Sub BindOsnovniGrid()
        ' Clone copies only the columns and constraints of tblRMSta, no rows. The grid starts
        ' empty and additions do not touch the cached table.
        GCC.DataSource = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
    End Sub
#End Region

#Region "Textboxevi za input-Section"
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

    End Sub
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        zadnjaKontrolaFocus = "txtSifra"
    End Sub
    Private Sub txtSifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSifra.KeyDown
    End Sub
    Private Sub txtSifra_Spin(sender As Object, e As SpinEventArgs) Handles txtSifra.Spin
    End Sub
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
    End Sub
    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating
    End Sub

    Private Sub ceKolicina_EditValueChanged(sender As Object, e As EventArgs) Handles ceKolicina.EditValueChanged

    End Sub
    Private Sub ceKolicina_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus
        zadnjaKontrolaFocus = "ceKolicina"
    End Sub

    Private Sub ceKolicina_KeyDown(sender As Object, e As KeyEventArgs) Handles ceKolicina.KeyDown
    End Sub
    Private Sub ceKolicina_Spin(sender As Object, e As SpinEventArgs) Handles ceKolicina.Spin
    End Sub
    Private Sub ceKolicina_Validated(sender As Object, e As EventArgs) Handles ceKolicina.Validated
    End Sub

    Private Sub ceKolicina_Validating(sender As Object, e As CancelEventArgs) Handles ceKolicina.Validating
    End Sub

#End Region


#Region "Procedure dodavanja stavki u grid"
    Private Sub DodajStavku()
        Dim novaStavka As DataRow


        novaStavka = DirectCast(GCC.DataSource, DataTable).NewRow
        novaStavka("RMS_ID") = 200
        novaStavka("RMZ_ID") = 300
        novaStavka("RMS_SIFRA") = "90105"
        novaStavka("ART_KATBR") = "582419"
        novaStavka("ART_NAZIV") = "MOJ ARTIKAL TONER "
        ' Row totals are quantity times unit values: 2 × 10 VPC = 20 VPV, 2 × 1.70 tax = 3.40, and
        ' 2 × 11.70 MPC = 23.40 MPV.
        novaStavka("RMS_IZLAZ") = 2
        novaStavka("RMS_NC") = 2
        novaStavka("RMS_MARZA") = 8
        novaStavka("RMS_VPC") = 10
        novaStavka("RMS_POREZ") = 1.7D
        novaStavka("RMS_MPC") = FMDec(11.7D, 2)
        novaStavka("RMS_POPUSTPOS") = FMDec(0D, 2)
        novaStavka("RMS_POPUSTV") = 0D
        novaStavka("RMS_POPUSTOPIS") = ""
        novaStavka("RMS_POPUSTRACUNICA") = ""
        novaStavka("RMS_IZLAZNV") = 4
        novaStavka("RMS_IZLAZMARZAV") = 16
        novaStavka("RMS_IZLAZVPV") = 20
        novaStavka("RMS_IZLAZPOREZV") = 3.4D
        novaStavka("RMS_IZLAZMPV") = FMDec(23.4D, 2)
        novaStavka("RMS_TARIFA") = "E"
        novaStavka("RMS_POREZPOS") = 17D
        novaStavka("ART_POS_PLUKASE") = 5047
        novaStavka("ART_JM") = "Kom"
        novaStavka("RMS_UNESENIBARKOD") = ""
        novaStavka("RMS_POS_PRINTORDER") = 1
        novaStavka("RMS_POS_UDIOZAVODA") = 0
        novaStavka("RMS_SERBR") = ""
        novaStavka("RMS_POS_DOKTOR") = ""
        novaStavka("RMS_STATUS") = 0
        novaStavka("RMS_DODATNIOPIS") = ""
        novaStavka("ART_GRUPA") = 2

        DirectCast(GCC.DataSource, DataTable).Rows.Add(novaStavka)

        novaStavka = DirectCast(GCC.DataSource, DataTable).NewRow
        novaStavka("RMS_ID") = 300
        novaStavka("RMZ_ID") = 300
        novaStavka("RMS_SIFRA") = "90108"
        novaStavka("ART_KATBR") = "6571045"
        novaStavka("ART_NAZIV") = "Cigarete Davidoff light"
        novaStavka("RMS_IZLAZ") = 3
        novaStavka("RMS_NC") = 2
        novaStavka("RMS_MARZA") = 8
        novaStavka("RMS_VPC") = 20
        novaStavka("RMS_POREZ") = 3.4D
        novaStavka("RMS_MPC") = FMDec(23.4D, 2)
        novaStavka("RMS_POPUSTPOS") = FMDec(0D, 2)
        novaStavka("RMS_POPUSTV") = 0D
        novaStavka("RMS_POPUSTOPIS") = ""
        novaStavka("RMS_POPUSTRACUNICA") = ""
        novaStavka("RMS_IZLAZNV") = 6
        novaStavka("RMS_IZLAZMARZAV") = 24
        novaStavka("RMS_IZLAZVPV") = 60
        novaStavka("RMS_IZLAZPOREZV") = 10.2D
        novaStavka("RMS_IZLAZMPV") = FMDec(70.2D, 2)
        novaStavka("RMS_TARIFA") = "E"
        novaStavka("RMS_POREZPOS") = 17D
        novaStavka("ART_POS_PLUKASE") = 1278
        novaStavka("ART_JM") = "Kom"
        novaStavka("RMS_UNESENIBARKOD") = ""
        novaStavka("RMS_POS_PRINTORDER") = 1
        novaStavka("RMS_POS_UDIOZAVODA") = 0
        novaStavka("RMS_SERBR") = ""
        novaStavka("RMS_POS_DOKTOR") = ""
        novaStavka("RMS_STATUS") = 0
        novaStavka("RMS_DODATNIOPIS") = ""
        novaStavka("ART_GRUPA") = 2

        DirectCast(GCC.DataSource, DataTable).Rows.Add(novaStavka)

        novaStavka = DirectCast(GCC.DataSource, DataTable).NewRow
        novaStavka("RMS_ID") = 301
        novaStavka("RMZ_ID") = 300
        novaStavka("RMS_SIFRA") = "912012487"
        novaStavka("ART_KATBR") = "657142342"
        novaStavka("ART_NAZIV") = "Sveska djacka tankih korica sa linijama A5"
        novaStavka("RMS_IZLAZ") = 1
        novaStavka("RMS_NC") = 2
        novaStavka("RMS_MARZA") = 8
        novaStavka("RMS_VPC") = 5D
        novaStavka("RMS_POREZ") = 0.8D
        novaStavka("RMS_MPC") = FMDec(6.75D, 2)
        novaStavka("RMS_POPUSTPOS") = FMDec(0D, 2)
        novaStavka("RMS_POPUSTV") = 0D
        novaStavka("RMS_POPUSTOPIS") = ""
        novaStavka("RMS_POPUSTRACUNICA") = ""
        novaStavka("RMS_IZLAZNV") = 2
        novaStavka("RMS_IZLAZMARZAV") = 8
        novaStavka("RMS_IZLAZVPV") = 5D
        novaStavka("RMS_IZLAZPOREZV") = 0.8D
        novaStavka("RMS_IZLAZMPV") = FMDec(6.75D, 2)
        novaStavka("RMS_TARIFA") = "E"
        novaStavka("RMS_POREZPOS") = 17D
        novaStavka("ART_POS_PLUKASE") = 4677
        novaStavka("ART_JM") = "Kom"
        novaStavka("RMS_UNESENIBARKOD") = ""
        novaStavka("RMS_POS_PRINTORDER") = 1
        novaStavka("RMS_POS_UDIOZAVODA") = 0
        novaStavka("RMS_SERBR") = ""
        novaStavka("RMS_POS_DOKTOR") = ""
        novaStavka("RMS_STATUS") = 0
        novaStavka("RMS_DODATNIOPIS") = ""
        novaStavka("ART_GRUPA") = 2

        DirectCast(GCC.DataSource, DataTable).Rows.Add(novaStavka)


        ' AcceptChanges marks the added rows as Unchanged, so they no longer count as pending
        ' inserts.
        DirectCast(GCC.DataSource, DataTable).AcceptChanges()
        GCC.RefreshDataSource()

    End Sub

#End Region

#Region "Matematicke poruke"
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        Dim Keyboard As New xKeyBoardForm()
        Keyboard.SetTipkuCallBack = New SetNapomeneDelegat(AddressOf Kucanje)

        ' When this form has no MDI parent, the keyboard opens as a top-level window.
        Keyboard.MdiParent = Me.MdiParent
        Keyboard.Show()
        Keyboard.BringToFront()

    End Sub
    Private Sub Kucanje(pritisnuto As String)
        If pritisnuto = "BRISI" Then
            Exit Sub
        End If
    End Sub

    Private Sub bDigitron_Click(sender As Object, e As EventArgs) Handles b0.Click _
                                                                         , b1.Click _
                                                                         , b2.Click _
                                                                         , b3.Click _
                                                                         , b4.Click _
                                                                         , b5.Click _
                                                                         , b6.Click _
                                                                         , b7.Click _
                                                                         , b8.Click _
                                                                         , b9.Click
        Dim btn As SimpleButton = CType(sender, SimpleButton)

        ' zadnjaKontrolaFocus is set only by the GotFocus handlers of txtSifra and ceKolicina. Any
        ' other value, including the initial one, sends digits to cePopust.
        Select Case zadnjaKontrolaFocus
            Case "txtSifra"
                ' After Enter or Del, the first digit replaces the field instead of appending.
                ' Quantity "1,00", then 3 gives "3", then 5 gives "35".
                If bPrviUnosSaCalc Then
                    txtSifra.Text = btn.Text
                    bPrviUnosSaCalc = False
                    Exit Sub
                End If
                txtSifra.Text &= btn.Text
            Case "ceKolicina"
                If bPrviUnosSaCalc Then
                    ceKolicina.Text = btn.Text
                    bPrviUnosSaCalc = False
                    Exit Sub
                End If
                ceKolicina.Text &= btn.Text
            Case Else
                If bPrviUnosSaCalc Then
                    cePopust.Text = btn.Text
                    bPrviUnosSaCalc = False
                    Exit Sub
                End If
                cePopust.Text &= btn.Text
        End Select

    End Sub

    Private Sub btnEnter_Click(sender As Object, e As EventArgs) Handles btnEnter.Click
        ' Enter only arms the replace flag; the entered values stay in their fields.
        bPrviUnosSaCalc = True
    End Sub

    Private Sub bDel_Click(sender As Object, e As EventArgs) Handles bDel.Click
        ' Always resets the quantity, whichever field has focus, and arms the replace flag so the
        ' next digit overwrites it.
        ceKolicina.Text = FMDec(1, 2) 'izbrisi sve sto je uneseno
        bPrviUnosSaCalc = True
    End Sub

    Private Sub bMinus_Click(sender As Object, e As EventArgs) Handles bMinus.Click
        ' Toggles a leading minus on the quantity whichever field has focus. A lone "-" is kept,
        ' so the field never becomes empty.
        If ceKolicina.Text.StartsWith("-") Then
            If ceKolicina.Text.Length > 1 Then
                ceKolicina.Text = ceKolicina.Text.Substring(1)
            Else
                'ne radi nista
            End If
        Else
            ceKolicina.Text = "-" & ceKolicina.Text
        End If

    End Sub

    Private Sub bZarez_Click(sender As Object, e As EventArgs) Handles bZarez.Click
        ' The comma is the decimal separator. As the first key after Enter or Del it starts the
        ' quantity as "0,".
        If bPrviUnosSaCalc Then
            ceKolicina.Text = "0,"
            bPrviUnosSaCalc = False
            Exit Sub
        End If
        ceKolicina.Text &= ","

    End Sub

#End Region

#Region "Potrosacke Kartice"
    Private Sub PotrosackaKarticaCallback(novaKartica As String)
        If classKontakti.cacheKontakti IsNot Nothing Then
            ' Single quotes are doubled so the card code cannot break the Select filter
            ' expression. A null code is searched as an empty string.
            Dim kontakti() As DataRow = classKontakti.cacheKontakti.Select(String.Format("KodKartice='{0}'", If(novaKartica, "").Replace("'", "''")))
            ' If several contacts share the code, the last matching row wins because each pass
            ' overwrites myKontakt.
            For Each red As DataRow In kontakti
                myKontakt.brojKartice = red("BrojKartice")
                myKontakt.grupaKartice = red("GrupaKartice")
                myKontakt.ime = red("Ime")
                myKontakt.prezime = red("Prezime")
                myKontakt.kontaktID = red("KontaktID")
                myKontakt.kodKartice = novaKartica
                ' 1 is the default kind. It is replaced below when cacheVrste has an entry for
                ' this till's store and the card group.
                myKontakt.vrstaBodoviPopust = 1
                myKontakt.aktivnaKartica = BitUBoolean(CByte(red("Aktivna")))

            Next
        End If

        If Not String.IsNullOrWhiteSpace(myKontakt.brojKartice) Then
            ' A deactivated card clears myKontakt and stops before the card kind is looked up.
            If Not myKontakt.aktivnaKartica Then
                Call WarningMessage("Kartica je deaktivirana. Ne može se koristiti!")
                myKontakt = Nothing
                Exit Sub
            End If
            If classEvsazaCard.cacheVrste IsNot Nothing Then
                ' The key values must be in the same order as the PrimaryKey columns of
                ' cacheVrste: store first, then card group.
                Dim pk(1) As Object
                pk(0) = GetKasa.Skladiste
                pk(1) = myKontakt.grupaKartice
                Dim row As DataRow = classEvsazaCard.cacheVrste.Rows.Find(pk)
                If row IsNot Nothing Then
                    myKontakt.vrstaBodoviPopust = row("MKV_VRSTA")
                End If
            End If
            '     Procitaj stvari sa kartice bilo kos mora
            lyonessCardIDpolje = myKontakt.brojKartice

        Else
            Call WarningMessage("Provukli ste nepostojeću karticu ili karticu koja još nije aktivna!")
        End If
    End Sub

    Private Sub PotrosackeKarticeProc()

        Using frmKarticaPotrosaca As New PotrosackaKarticaUnos()
            frmKarticaPotrosaca.KarticaCallback = New SetNapomeneDelegat(AddressOf PotrosackaKarticaCallback)
            frmKarticaPotrosaca.ShowDialog(Me)
        End Using

    End Sub
    Private Sub PotrosackeKarticePregledProc()

        Using frmKarticaPotrosaca As New PotrosackaKarticaPregled()
            frmKarticaPotrosaca.vrstaKartice = myKontakt.vrstaBodoviPopust
            frmKarticaPotrosaca.DummyCallback = New SetNapomeneDelegat(AddressOf PotrosackeKarticePonistiCallback)
            ' Points can be spent, and the receipt total is passed, only in print mode.
            If bPrintMod Then
                frmKarticaPotrosaca.KoristenjeBodovaCallback = New SetDecimalDelegat(AddressOf KoristenjeBodovaCallback)
                'nova promjena 20200827 
                ' #PAZNJA trenutna totalVrijednost racuna prije ova dva querya
                Dim vrijednostRacuna As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString())
                If vrijednostRacuna > 0 Then
                    frmKarticaPotrosaca.totalRacuna = FMDec(vrijednostRacuna, 2)
                Else
                    frmKarticaPotrosaca.totalRacuna = 0
                End If
            End If
            frmKarticaPotrosaca.myKont = myKontakt
            frmKarticaPotrosaca.ShowDialog(Me)
        End Using

    End Sub

    Private Sub PotrosackeKarticePonistiCallback(dummyPolje As String)
        zadnjaAkcijaPreracunPopusta = 0
        myKontakt = Nothing
        lyonessCardIDpolje = ""
    End Sub
    Private Sub KoristenjeBodovaCallback(brojBodova As Decimal)
    End Sub

    Private Sub btnKlubPotrosaca_Click(sender As Object, e As EventArgs) Handles btnKlubPotrosaca.Click
        ' Nothing happens without the consumer-card licence. Without a loaded card number the card
        ' reader dialog opens; with one, the overview of that card opens.
        If ImaLicencuPotrosackeKartice() Then
            If String.IsNullOrWhiteSpace(myKontakt.brojKartice) Then
                PotrosackeKarticeProc()
            Else
                PotrosackeKarticePregledProc()
            End If
        End If
    End Sub

#End Region


End Class
