' A form for order documents that have headers and items. The constructor builds panels and
' numeric formats, and Resursi fills every caption and label from LR. Header rows load either on a
' background thread, whose result returns through PopulateGridZagPrekoKlaseCallBack, or
' synchronously. Focusing a header row loads its items into GVSta. ButtonsEnabled then switches
' the command buttons based on myPRIKAZ and the row counts of both grids. The isLoading flag is
' shared between the loaders and GVZag_FocusedRowChanged: item loading is suppressed until the
' asynchronous callback clears it.
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Starts empty and is overwritten in the constructor with a file name under the user's
    ''' Documents folder; the same applies to putDoXMLFas.
    ''' </summary>
    Public putDoXMLFaz As String = ""
    Public putDoXMLFas As String = ""
    ''' <summary>
    ''' In ButtonsEnabled, 0 enables the editing buttons; any other value disables all of them and
    ''' leaves only btnPrint, which depends on whether item rows exist.
    ''' </summary>
    Public myPRIKAZ As Integer = 0
    ''' <summary>
    ''' Replaced as a whole by each header load and bound to GCZag, so earlier references to the
    ''' table go stale after a reload.
    ''' </summary>
    Dim dtZag As New DataTable
    ''' <summary>
    ''' Replaced by each PopulateGridStavke call when a header is focused.
    ''' </summary>
    Dim dtSta As New DataTable
    Dim isPrintano As Boolean = False
    Dim dtTLV As New DataTable
    Dim myOLDSifra As String = ""
    Dim trenutnoPravo As Integer = 2
    Dim OLDSifra As String = ""
    Private myUneseniBarkod As String = String.Empty
    Private xDTGodine As New DataTable("Godine")
    Dim bDodaoGodineKol As Boolean = False
    Dim _NC As Decimal = 0
    Dim _MarzaPos As Decimal = 0
    Dim _Marza As Decimal = 0
    Dim unosKaoPrimka As Boolean = False
    Dim bUnosPoBarkodu As Boolean = False
    Dim dtTenderi As New DataTable
    ''' <summary>
    ''' Four entries, each prefixed with its index "0." to "3." and followed by LR text; being a
    ''' field initializer, it runs when the instance is created, before the constructor body.
    ''' </summary>
    Dim nizIsporukeStatus() As String = {"0." & LR(1152), "1." & LR(3183), "2." & LR(3184), "3." & LR(1155)}
    Dim partnerTipPartnera As String = ""

    ''' <summary>
    ''' InitializeComponent must come first, because every later line touches designer-created
    ''' controls.
    ''' </summary>
    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        If classRMOffLine.cachoRM_Created = False Then
            ' The structure is created once; later forms skip this while cachoRM_Created is True.
            classRMOffLine.CreateStructure()
        End If
        ' Records the grid's row color before any custom coloring, so it can serve as the default.
        _DefBGColor = GVZag.Appearance.Row.BackColor
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NarDobZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NarDobSta.xml"

        LoadUserSettings()
        ' Both panels sit at the origin and fill the client area, so they overlap and only one can
        ' usefully be shown at a time.
        pnlZag.Location = New System.Drawing.Point(0, 0)
        pnlSta.Location = New System.Drawing.Point(0, 0)

        pnlZag.Size = New System.Drawing.Size(Me.ClientSize.Width, Me.ClientSize.Height)
        pnlSta.Size = New System.Drawing.Size(Me.ClientSize.Width, Me.ClientSize.Height)

        ' Format strings are "n" plus a digit count; for example, if gNC were 4, "n4" would show
        ' 12.5 as 12.5000 with the culture's group separators.
        colRMS_FC.DisplayFormat.FormatString = "n" & gNC
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n" & gK
        colRMS_POS_UDIOZAVODA.DisplayFormat.FormatString = "n" & gK
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
        colRMS_MARZA.DisplayFormat.FormatString = "n" & gZ

        ' Display format, edit format, mask and precision all get the same digit count, so typed,
        ' edited and shown quantities agree on decimals.
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK

        cePotvrdjeno.Properties.DisplayFormat.FormatString = "n" & gK
        cePotvrdjeno.Properties.EditFormat.FormatString = "n" & gK
        cePotvrdjeno.Properties.Mask.EditMask = "n" & gK
        cePotvrdjeno.Properties.Precision = gK

        ceReklamirano.Properties.DisplayFormat.FormatString = "n" & gK
        ceReklamirano.Properties.EditFormat.FormatString = "n" & gK
        ceReklamirano.Properties.Mask.EditMask = "n" & gK
        ceReklamirano.Properties.Precision = gK


    End Sub

    ''' <summary>
    ''' Assigns every caption at runtime; if the same control is set more than once, the last
    ''' assignment is what remains on screen.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2809) ' "Narudžbe dobavljačima"

        Me.colRMZ_SKLADISTE.Caption = LR(2107) ' "Skladište"
        Me.colRMZ_DOK.Caption = LR(369) ' "Broj"
        Me.colRMZ_DATDOK.Caption = LR(261) ' "Datum"
        Me.colOBRJEDNAZIV.Caption = LR(934) ' "Obrazac(naziv)"
        ' The "#" suffix tells the code column apart from the name column, which shares the same
        ' LR text.
        Me.colRMZ_OBRJED.Caption = LR(934) & "#"
        Me.colPARTNERNAZIV.Caption = LR(497) ' "Dobavljač"
        Me.colRMZ_PARTNER.Caption = LR(497) & "#"

        Me.colOBRJEDNAZIV.Caption = LR(934) ' "Obrazac(naziv)"
        Me.colRMZ_OBRJED.Caption = LR(934) & "#"

        Me.colRMZ_VALUTA.Caption = LR(710) ' "Valuta"

        Me.colRMZ_DOKPRATECI.Caption = LR(1173) ' "Vaša narudžba po Broju" 
        Me.colRMZ_DATDOKPRATECI.Caption = LR(1174) ' "Vaša narudžba po Datumu"
        Me.colRMZ_REAL_UGOVORID.Caption = LR(2401) ' "Pozivi na broj"
        Me.colRMZ_NARUDZBA.Caption = LR(2279) ' "Narudžba"
        Me.colRMZ_NAPOMENA.Caption = LR(290) ' "Napomena"
        Me.colRMZ_ISPORUKA_STATUS.Caption = LR(462) ' "Status"

        Me.colRMS_SIFRA.Caption = LR(181) ' "Sifra"
        Me.colART_NAZIV.Caption = LR(1118) ' "Naziv"
        Me.colART_KATBR.Caption = LR(340) ' "Kat. broj"
        Me.colART_JM.Caption = LR(338) ' "JM"
        Me.colRMS_POS_UDIOZAVODA.Caption = LR(1178) ' "N.Količina"
        Me.colRMS_IZLAZ.Caption = LR(1179) ' "P.Količina"
        Me.colRMS_NC.Caption = LR(1081) ' "N.Cijena"
        Me.colRMS_MARZA.Caption = LR(1035) ' "Marža%"
        Me.colRMS_VPC.Caption = LR(1995) ' "VPC"
        Me.colRMS_MPC.Caption = LR(1216) ' "Prepor.MPC"
        Me.colRMS_IZLAZNV.Caption = LR(1204) ' "Traženo N.V."
        Me.colRMS_IZLAZVPV.Caption = LR(2031) ' "Traženo VPV"
        Me.colRMS_IZLAZMPV.Caption = LR(2039) ' "Tr.MPV"
        Me.colRMS_TARIFA.Caption = LR(200) '"Tarifa"
        Me.colART_GRUPA.Caption = LR(341) & " #"
        Me.colAGP_NAZIV.Caption = LR(341)
        Me.colRMS_POREZ.Caption = LR(823) '"Porez"

        Me.colRMS_POPUSTPOS.Caption = LR(1077) & " %" '"Rabat"

        Me.colRMS_FC.Caption = LR(1206) ' "F.Cijena"
        Me.colRMS_ZAVISNI_NIV.Caption = LR(3035) ' "Reklamirano"
        Me.colRMS_UNESENIBARKOD.Caption = LR(3042)
        Me.colRMS_DODATNIOPIS.Caption = LR(290)
        colART_ORGBROJ.Caption = LR(478)
        Me.colART_BARKOD.Caption = LR(339)
        Me.colART_BARKODOPIS.Caption = LR(336)

        cm_new.Text = LR(2333) ' "Nova"
        cm_newTemp.Text = LR(409) ' "Nova Iz Šablona"
        cm_view.Text = LR(1189) ' "Prikaži"
        cm_brisi.Text = LR(159) ' "Briši"
        cm_Email.Text = LR(423) ' "E-mail"
        cm_EmailSaListom.Text = LR(423) & "..." & LR(1328)

        cm_PrikazMaksimuma.Text = LR(1083) '"Prikaži Max za Stavku" 

        Me.btnNovoZaglavlje.Text = LR(2335, 5) ' "Nova Narudzba" 
        Me.btnNovoZagWizard.Caption = LR(2335, 5) & " (Wizard)"
        Me.btnIzmjeniZaglavlje.Text = LR(2353, 9) '"Promjeni Zaglavlje"
        Me.btnNovaStavka.Text = LR(430, 5) ' "Nova Stavka"
        Me.btnNovaStavkaWizard.Caption = LR(430, 5) & " (Wizard)"
        Me.btnIzmjeniStavku.Text = LR(2377, 9) ' "Promjeni Stavku"
        Me.btnPrint.Text = LR(160, 0) ' "Štampa"
        Me.btnPrintSaOpisom.Caption = String.Format("{0} ({1})", LR(160), LR(634))
        Me.btnPrintSamoOpis.Caption = "Samo Opis (Barkod)"
        Me.btnPrintSamoOpis2.Caption = "Samo Opis (Šifra)"

        Me.btnServisi.Text = LR(214, 0) ' "Servisi"
        Me.btnPrintZbirno.Caption = LR(2250, 1)
        Me.btnPrintReklamacija.Caption = LR(3035, 1)
        Me.btnIzlaz.Text = LR(56, 0)
        Me.btnPrintZapremina.Caption = String.Format("{0} {1}", LR(1172), LR(1779))

        Me.btnKontrolaKolicina.Caption = LR(3241)
        Me.btnPrintNarudzbaPaketno.Caption = LR(1172) & " (" & LR(2037) & ")"

        Me.btnOdUgovora.Caption = LR(3300) & "..."
        Me.btnBrisiMultiple.Caption = LR(159) & " (Multi)"
        Me.btnPrintStandard.Caption = LR(160, 0) & " " & "(Standard)"
        Me.btnPrintStandardNaruceno.Caption = LR(160, 0) & " " & "(Standard " & LR(1178) & ")"
        Me.btnUgovoriTemplate.Caption = LR(523) & " " & "Template"
        Me.btnPrintOrgBroj.Caption = LR(160, 0) & " (" & LR(478) & ")"
        Me.btnSnimiIzgled.Caption = LR(61)
        Me.btnVratiDefaultIzgled.Caption = LR(62)

        Me.btnAutoNarudzbe.Caption = LR(1815) & "..." '"Automatsko kreiranje Narudžbi"
        Me.btnPotvrdaKolicina.Caption = LR(1823)
        Me.btnPonistiKolicine.Caption = LR(3224)
        Me.btnPonistiNC.Caption = LR(3225)
        Me.btnUnosKaoPrimka.Caption = LR(2911)
        Me.btnPrintKaoPrimka.Caption = LR(1220) '"Ispis kao Primka"
        Me.btnPrintKaoPrimkaSaOpisom.Caption = LR(1220) & " " & LR(634)
        Me.btnIzPomocnih.Caption = LR(2931)
        Me.btnIzRadnihNaloga.Caption = LR(3374)
        Me.btnNaruzbaDoMax.Caption = LR(3047)
        Me.btnDonesiNC.Caption = LR(3191)

        'Panel zaglavlje
        GroupControl2.Text = LR(462) ' "Narudžba"
        btnSnimiZag.Text = LR(162, 0) ' "Potvrdi"
        btnOtkaziZag.Text = LR(15, 0) ' "Otkaži"

        lblBroj.Text = LR(444) ' "Broj:"
        lblDatum.Text = LR(445) ' "Datum:"
        lblNapomena.Text = LR(290) ' "Napomena"
        lblDobavljac.Text = LR(497) ' "Dobavljač:"
        lblOrderNo.Text = LR(1173) ' "Vaša narudžba po Broju"
        lblOrderDate.Text = LR(1174) ' "Vaša narudžba po datumu"
        lblSkladiste.Text = String.Format("{0}/{1}", LR(1040), LR(1041))
        lblValuta.Text = LR(710)
        lblTender.Text = LR(2401) 'Tender/Ugovor:
        lblReklamirano.Text = LR(3035) 'Reklamirano:
        colDM.Caption = LR(2401)
        colUgovorDatum.Caption = LR(261)
        lblVezaNarKupca.Text = String.Format("{0}-{1}", LR(2279), LR(78))

        lblStatusIsporuke.Text = LR(462)
        lblObrJed.Text = LR(932)

        'Panel stavka
        btnSnimiSta.Text = LR(162, 0) ' "Potvrdi"
        ' "&&" is needed so the button shows a literal ampersand instead of treating it as a
        ' mnemonic marker.
        btnSnimiStaZatvori.Caption = String.Format("{0} && {1}", LR(162, 0), LR(244))
        btnOtkaziSta.Text = LR(15, 0) ' "Otkaži"

        lblSifra.Text = LR(181) '"Šifra:"
        lblKolicina.Text = LR(333) ' "Količina:"
        lblKursValuta.Text = LR(855) ' "Kurs Valute:"
        lblKolicina.Text = LR(1178)
        lblPotvrdjeno.Text = LR(1179)
        ' These captions append GetFirma().DomVal in parentheses.
        lblCijenaKM.Text = String.Format("{0} ({1})", LR(922), GetFirma().DomVal)
        lblIznosKM.Text = String.Format("{0} ({1})", LR(709), GetFirma().DomVal)
        lblDodatniOpis.Text = LR(290)
        lblPrebaciUnos.Text = "Prebaci unos po barkodu (F9)"

    End Sub

#Region "Zaglavlje"

    ''' <summary>
    ''' Opens the picker modally in code mode with no preset value; a choice comes back through
    ''' ObrJedCallBack, and the Using block disposes the form.
    ''' </summary>
    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        Using ofrm As New ObrJedForm()
            ofrm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            ofrm.VrstaPoziva = VrstaPozivaEnum.Sifra
            ofrm.PosiljalacVrijednost = ""
            ofrm.ShowDialog(Me)
            ofrm.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Receives the picker's selection and writes both the code and its name into the header panel.
    ''' </summary>
    Private Sub ObrJedCallBack(id As String, naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' An empty text clears the name. Otherwise the code is looked up, and if OJ_NAZIV is empty the
    ''' picker opens, searching by name when the text starts with "-" and by code otherwise. A
    ''' cancelled picker clears both fields. e.Cancel is never set, so focus always moves on.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim txt As TextEdit = sender
        If txt.Text = "" Then
            lbnObrJed.Text = ""
        Else
            Dim dtRow As DataRow
            dtRow = classObrJed.GetObrJed(txt.Text)
            If dtRow("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = dtRow("OJ_NAZIV")
            Else
                Dim f As New ObrJedForm
                f.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
                If txt.Text.StartsWith("-") Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                ' On OK nothing is done here, because ObrJedCallBack has already filled both
                ' fields.
                If f.ShowDialog(Me) = DialogResult.OK Then
                Else
                    txt.Text = ""
                    lbnObrJed.Text = ""
                End If
                f.Close()
                f.Dispose()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only GVZag.RowCount and GVSta.RowCount decide the editing buttons in mode 0; for example, a
    ''' header grid with rows and an empty item grid enables new-item but disables change-item and
    ''' print.
    ''' </summary>
    Private Sub ButtonsEnabled()
        'Panel Zaglavlja
        If myPRIKAZ = 0 Then
            Me.btnNovoZaglavlje.Enabled = True
            Me.btnNovoZagWizard.Enabled = True
            If Me.GVZag.RowCount > 0 Then
                Me.btnIzmjeniZaglavlje.Enabled = True
                Me.btnNovaStavka.Enabled = True
            Else
                Me.btnIzmjeniZaglavlje.Enabled = False
                Me.btnNovaStavka.Enabled = False
            End If

            If Me.GVSta.RowCount > 0 Then
                Me.btnIzmjeniStavku.Enabled = True
                Me.btnPrint.Enabled = True
            Else
                Me.btnIzmjeniStavku.Enabled = False
                Me.btnPrint.Enabled = False
            End If
        Else
            Me.btnNovoZaglavlje.Enabled = False
            Me.btnNovoZagWizard.Enabled = False
            Me.btnIzmjeniZaglavlje.Enabled = False
            Me.btnNovaStavka.Enabled = False
            Me.btnIzmjeniStavku.Enabled = False
            If Me.GVSta.RowCount > 0 Then
                Me.btnPrint.Enabled = True
            Else
                Me.btnPrint.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the to-do list only while that form exists.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If Not (fToDo Is Nothing) Then
            fToDo.PopulateList()
        End If
    End Sub

    ''' <summary>
    ''' Maps cboGodina to a period: "Dnevnik" gives type 0 with both years 0; a non-numeric range
    ''' such as "2020-2022" gives type 1 with godOd 2020 and godDo 2022; a single year "2023" gives
    ''' type 2 with godOd 0 and godDo 2023. The hourglass stays on until the callback.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()
        Dim nTipGodina As Integer
        Dim godOd As Short
        Dim godDo As Short
        SetHourGlass(True)
        If (cboGodina.EditValue = "Dnevnik") Then
            nTipGodina = 0
            godOd = 0
            godDo = 0
        ElseIf Not (IsNumeric(cboGodina.EditValue)) Then
            nTipGodina = 1
            ' A non-numeric value other than "Dnevnik" must contain "-" with two numeric parts;
            ' the parts are converted implicitly to Short.
            Dim arr() = cboGodina.EditValue.ToString.Split("-")
            godOd = arr(0).ToString
            godDo = arr(1).ToString
        Else
            nTipGodina = 2
            godOd = 0
            godDo = CShort(cboGodina.EditValue)
        End If
        ' Each call replaces the shared clAsync and populateThread fields, and the callback
        ' disposes clAsync.
        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        ' The lambda passes godDo before godOd, matching the argument order of the synchronous
        ' loader.
        populateThread = New Thread(Sub() clAsync.PopulateGridZaglavlja(8, 0, CType(_vrstaDokumenta, Integer), nTipGodina, godDo, godOd))
        ' As a background thread it does not keep the process alive if the form closes mid-load.
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub
    ''' <summary>
    ''' Clears isLoading before rows are bound, so the focus change to row 0 is allowed to load
    ''' items. It then disposes the async helper, loads the price grid for all partners ("%"), and
    ''' ends the hourglass.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As System.Data.DataTable, ByVal msg As String)
        isLoading = False
        dtZag = myDT
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        If Not (clAsync Is Nothing) Then
            clAsync.Dispose()
        End If
        PopulateGridCjenovnikaDobavljaca("%")
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Uses the same year mapping but loads on the calling thread. It leaves isLoading untouched,
    ''' calls ButtonsEnabled itself, and does not reload the price grid.
    ''' </summary>
    Private Sub PopulateGridZaglavljaSinhrono()
        SetHourGlass(True)
        Dim nTipGodina As Short
        Dim godOd As Short
        Dim godDo As Short

        If (cboGodina.EditValue = "Dnevnik") Then
            nTipGodina = 0
            godOd = 0
            godDo = 0
        ElseIf Not (IsNumeric(cboGodina.EditValue)) Then
            nTipGodina = 1
            Dim arr() = cboGodina.EditValue.ToString.Split("-")
            godOd = arr(0).ToString
            godDo = arr(1).ToString
        Else
            nTipGodina = 2
            godOd = 0
            godDo = CShort(cboGodina.EditValue)
        End If

        dtZag = classRMZag.PopulateGridZagNarKupaca(0, CShort(_vrstaDokumenta), nTipGodina, godDo, godOd)
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub
#End Region

#Region "Stavke"
    ''' <summary>
    ''' Items load only when the header grid has rows and focus is not on Integer.MinValue, the
    ''' grid's invalid-row handle; otherwise the item grid is unbound. Buttons are refreshed in
    ''' every case.
    ''' </summary>
    Private Sub PopulateGridStavke(ZagID As Integer)

        If Me.GVZag.RowCount > 0 Then
            If GVZag.FocusedRowHandle <> Integer.MinValue Then
                dtSta = classRMSta.PopulateGridStaNarDobav(ZagID)
                GCSta.DataSource = dtSta
                Me.GVSta.ClearSelection()
                ' Selecting and focusing the first item only when one exists avoids acting on an
                ' empty table.
                If dtSta.Rows.Count > 0 Then
                    GVSta.SelectRow(0)
                    GVSta.FocusedRowHandle = 0
                End If
            Else
                GCSta.DataSource = Nothing
            End If
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()

    End Sub
#End Region

    ''' <summary>
    ''' With the free-contract licence, the partner filter becomes "%", so contracts of all partners
    ''' are listed. The lookup uses the columns VM and DM, starts with no value, and is a tab stop
    ''' only when rows came back.
    ''' </summary>
    Private Sub PopulateLookupTenderi(naDan As DateTime, zaPartnera As String)
        GLETenderi.Properties.DataSource = Nothing
        Dim dt As New DataTable("Tenderi")
        If ImaLicencuSLobodnihUgovora() Then
            zaPartnera = "%"
        End If
        dt = clZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 1)
        GLETenderi.Properties.DataSource = dt
        GLETenderi.Properties.ValueMember = "VM"
        GLETenderi.Properties.DisplayMember = "DM"
        GLETenderi.EditValue = Nothing
        If Not (dt Is Nothing) Then
            If dt.Rows.Count = 0 Then
                GLETenderi.TabStop = False
            Else
                GLETenderi.TabStop = True
            End If
        Else
            GLETenderi.TabStop = False
        End If
    End Sub



    Dim _DaliMoguUpise As Integer
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As System.Drawing.Rectangle = e.Bounds
            ' Paints only the cell whose handle is Integer.MinValue, which the indicator column
            ' uses for its header corner. The default drawing comes first, then a red fill at
            ' alpha 100 of 255, so the default look shows through.
            Using brush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(brush, rect)
            End Using
            ' Shrinking by one pixel keeps the outline's right and bottom edges inside the cell
            ' bounds.
            rect.Height -= 1 : rect.Width -= 1
            e.Cache.DrawRectangle(System.Drawing.Pens.Red, rect)
        End If
    End Sub

    ''' <summary>
    ''' Skipped while isLoading, so bulk loads do not trigger an item query per row. Negative
    ''' handles clear the item grid. A warehouse of 0 falls back to 1 before the warehouse type is
    ''' read. Contract items load only online and only for a nonzero contract id.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If Not (isLoading) Then
            If GVZag.FocusedRowHandle >= 0 Then
                _Konto = GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_SKLADISTE)
                Dim ksk As New classSklad : If _Konto = 0 Then _Konto = 1 'default 1
                _vrstaSkladista = CInt(classSklad.DajVrstuSkladistaSamo(_Konto))
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_ID))
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    If NullToNula(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID)) <> 0 Then
                        NapuniUgovorneStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID))
                    End If
                End If
            Else
                GCSta.DataSource = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete removes the focused header and Enter edits it; other keys fall through to the grid's
    ''' default handling.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                BrisiZaglavlje()
            Case Keys.Enter
                IzmjeniZaglavlje()


        End Select
    End Sub

End Class
