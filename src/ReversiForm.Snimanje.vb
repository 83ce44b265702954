' Validates, saves and edits revers headers and their items, and switches the form between
' browsing and editing. SnimiZaglavlje and SnimiStavku check the input fields, fill the shared
' clZag or clSta object and start a background thread to save it. Neither waits for that thread.
' SnimiZaglavlje writes the header into dtZag and the grid straight away under the temporary
' zagId. SnimiZagEnd and SnimiStaEnd take an old id, a new id and a message: with a message they
' remove the row and show an error, otherwise they put the new id on the row. NovoZagljavlje,
' NovaStavka, IzmjeniZaglavlje and IzmjeniStavku must run first, because they set isNew, zagId or
' staId, clZag or clSta and the remembered row indexes that the save methods read.
Option Explicit On
Imports System.Text
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports DevExpress.Data.Filtering
Partial Public Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Snimanje Zaglavlja"
    Private Function SnimiZaglavlje() As Boolean
        ' A permission level below 2 blocks saving; only the warning text differs between a new
        ' header and an edited one.
        If trenutnoPravo < 2 Then
            If isNew Then
                WarningMessage(LR(2179))
            Else
                WarningMessage(LR(2169))
            End If
            Return False
        End If

        'code to handle save data header
        Dim bCancel As Boolean = True
        Dim sb As New StringBuilder
        Dim sPoruka As String = ""
        Dim focusCntrl As Control = Nothing

        ' Required fields are checked first, under one LR(176) heading that is added only once;
        ' focus goes to the first empty field.
        If txtBroj.Text = "" Then
            sb.AppendLine(LR(176))
            sb.AppendLine(" - " & lblBroj.Text)
            focusCntrl = txtBroj
        End If
        If deDatum.Text = "" Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                focusCntrl = deDatum
            End If
            sb.AppendLine(" - " & lblDatum.Text)
        End If

        ' The required-field block is moved into sPoruka and sb is cleared, so the lookup checks
        ' below start their own LR(177) heading.
        If sb.Length > 0 Then sPoruka = sb.ToString : sb.Clear()

        ' A code typed in with an empty resolved name means the lookup found nothing, e.g.
        ' txtKupac "123" with lbnKupac blank is listed.
        If String.IsNullOrWhiteSpace(lbnKupac.Text) And Not String.IsNullOrEmpty(txtKupac.Text) Then
            sb.AppendLine(LR(177))
            If focusCntrl Is Nothing Then focusCntrl = txtKupac
            sb.AppendLine(" - " & lblKupac.Text)
        End If
        If String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) And Not String.IsNullOrWhiteSpace(txtPrimalac.Text) Then
            If sb.Length = 0 Then sb.AppendLine(LR(177))
            sb.AppendLine(" - " & lblPrimalac.Text)
            If focusCntrl Is Nothing Then focusCntrl = txtPrimalac
        End If
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            ' In this single-line If both statements after Then are conditional, so focus moves to
            ' txtObrJed only when this is the first lookup error.
            If sb.Length = 0 Then sb.AppendLine(LR(177)) : If focusCntrl Is Nothing Then focusCntrl = txtObrJed
            sb.AppendLine(" - " & lblObrJed.Text)
        End If
        If String.IsNullOrWhiteSpace(lbnOvlasteniServis.Text) And Not String.IsNullOrEmpty(txtOvlasteniServis.Text) Then
            If sb.Length = 0 Then sb.AppendLine(LR(177)) : If focusCntrl Is Nothing Then focusCntrl = txtOvlasteniServis
            sb.AppendLine(" - " & lblOvlasteniServis.Text)
        End If

        If sb.Length > 0 Then sPoruka &= sb.ToString : sb.Clear()

        '##########  ZA VAŽAGNJE  ###############
        If _Konto < 1 Then sPoruka = LR(3174)

        If sPoruka <> "" Then
            WarningMessage(sPoruka & vbCrLf & LR(352))
            If focusCntrl IsNot Nothing Then focusCntrl.Focus()
            Return False
        End If

        ' An empty organisational unit is filled from the warehouse's SKH_ObrJedID; if that is
        ' empty as well, classObrJed.GetObrJedPrvuNasilno supplies one.
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            Dim clSklad As New classSklad(_Konto)
            txtObrJed.Text = clSklad.SKH_ObrJedID

            clSklad.Dispose()
        End If

        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        Cursor.Current = Cursors.WaitCursor

        'Snimanje u objekat zaglavlja
        sPoruka = String.Empty
        ' P-prefixed properties hold the values that are saved; F-prefixed ones hold display text
        ' for the grid row built from clZag below.
        With clZag
            .P01_REZ_ID = zagId
            .P02_REZ_SKLADISTE = _Konto
            .P03_REZ_DOK = txtBroj.Text
            .P04_REZ_DATDOK = deDatum.EditValue
            .P08_REZ_OBRJED = txtObrJed.Text
            ' The combo's SelectedIndex is stored as the revers type, so the order of the combo
            ' items must match the type numbers used in the Select below.
            .P09_REZ_VD = cboVrstaReversa.SelectedIndex
            .P10_REZ_PodVD = MRUPodVD.Text
            If isNew Then
                .P11_REZ_OTAC_ID = 0
            Else
                ' An edited header keeps the REZ_OTAC_ID of the focused grid row; a new one always
                ' gets 0.
                .P11_REZ_OTAC_ID = GVZag.GetFocusedRowCellValue(colREZ_OTAC_ID)
            End If
            .P12_REZ_NAPOMENA = txtNapomena.Text
            .P13_REZ_PARTNER = txtKupac.Text
            .P14_REZ_NAPOMENA2 = txtNapomena2.Text
            .P15_REZ_PRIMALAC = txtPrimalac.Text
            .P16_REZ_PRIMALACOPIS = txtPrimalacOpis.Text
            ' Blank date text is turned into Nothing, so an empty editor is saved as no date
            ' instead of a leftover EditValue.
            If String.IsNullOrWhiteSpace(deDPO.Text) Then deDPO.EditValue = Nothing
            .P17_REZ_DPO = deDPO.EditValue
            .P18_REZ_OVLASTENISERVIS = txtOvlasteniServis.Text

            .P24_REZ_DOKPRATECI = txtOtpremnica.Text
            If String.IsNullOrWhiteSpace(deDatumOtpreme.Text) Then deDatumOtpreme.EditValue = Nothing
            .P25_REZ_DATDOKPRATECI = deDatumOtpreme.EditValue
            .P37_REZ_KNJIZENO = False
            .P41_REZ_USERID = New Guid(GetUser().UserID)

            .P42_REZ_ISPORUKA_NACIN = cboNacinIsporuke.SelectedIndex
            .P43_REZ_ISPORUKA_STATUS = cboStatusIsporuke.SelectedIndex
            .P44_REZ_ISPORUKA_BESPLATNA = ceBesplatnaIsporuka.Checked
            .P45_REZ_ISPORUKA_BROJ = txtBrojIsporuke.Text

            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnKupac.Text
            .F15_PRIMALACNAZIV = txtPrimalacOpis.Text
            .F18_OVLASTENISERVISNAZIV = lbnOvlasteniServis.Text

            ' Types outside 0 to 4 leave F44_TIPPARTNERA unchanged.
            Select Case .P09_REZ_VD
                Case 0

                    .F44_TIPPARTNERA = "0.Opšti Revers"

                Case 1

                    .F44_TIPPARTNERA = "1.Revers za ovlašteni servis"

                Case 2

                    .F44_TIPPARTNERA = "2.Revers za reklamaciju robe"

                Case 3

                    .F44_TIPPARTNERA = "3.Revers za transport robe"

                Case 4

                    .F44_TIPPARTNERA = "4.Revers za reklamaciju servisa"

            End Select

            ' Delivery methods other than the two named cases take the combo's visible text.
            Select Case .P42_REZ_ISPORUKA_NACIN
                Case classRMRevZag.ISPORUKA_NACIN.Licno

                    .F42_ISPORUKANACIN = LR(1150)

                Case classRMRevZag.ISPORUKA_NACIN.Kurirska_sluzba

                    .F42_ISPORUKANACIN = LR(1151)

                Case Else

                    .F42_ISPORUKANACIN = cboNacinIsporuke.Text
            End Select

            ' The status label is the numeric status, a dot and the localized name, e.g. a status
            ' of 2 matching a case becomes "2." followed by its text; an unmatched status leaves
            ' F43 unchanged.
            Select Case .P43_REZ_ISPORUKA_STATUS
                Case classRMRevZag.ISPORUKA_STATUS.Kreirana

                    .F43_ISPORUKASTATUS = .P43_REZ_ISPORUKA_STATUS & "." & LR(1152)

                Case classRMRevZag.ISPORUKA_STATUS.Kreirana_prihvacena

                    .F43_ISPORUKASTATUS = .P43_REZ_ISPORUKA_STATUS & "." & LR(1153)

                Case classRMRevZag.ISPORUKA_STATUS.Poslata

                    .F43_ISPORUKASTATUS = .P43_REZ_ISPORUKA_STATUS & "." & LR(1154)

                Case classRMRevZag.ISPORUKA_STATUS.Spreman_za_preuzimanje

                    .F43_ISPORUKASTATUS = .P43_REZ_ISPORUKA_STATUS & "." & LR(2343)

                Case classRMRevZag.ISPORUKA_STATUS.Dostavljena

                    .F43_ISPORUKASTATUS = .P43_REZ_ISPORUKA_STATUS & "." & LR(1155)

            End Select

        End With

        ' oldID carries the id the row has before saving, so the result can be matched to the grid
        ' row by that id.
        Dim clZagSaveAsync As New classRMRevSnimiZagAsync(Me, isNew, clZag, Name.ToLower)
        clZagSaveAsync.oldID = zagId
        'start save thread
        SnimiZagThread = New Thread(New ThreadStart(AddressOf clZagSaveAsync.SnimiZag))
        SnimiZagThread.Name = "SnimiRMRevZag"
        SnimiZagThread.IsBackground = True
        ' Start returns at once; the grid update below runs before the save is known to have
        ' succeeded.
        SnimiZagThread.Start()

        Cursor.Current = Cursors.Default

        ' bCancel is never changed after being set to True, so this block always runs.
        If bCancel Then   'Treba napustiti formu

            If isNew Then
                isLoading = True

                'Dodavanje u dtZag
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))

                isLoading = False

                'Dodavanje i na GridView
                GCZag.RefreshDataSource()
                ' The new row is found by its temporary zagId and focused, so the header being
                ' created stays selected.
                myFazRowIndex = GVZag.LocateByValue(0, colREZ_ID, zagId)

                GVZag.FocusedRowHandle = myFazRowIndex
            Else
                ' myFazRowIndex is the row handle saved when editing began in IzmjeniZaglavlje.
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If

        End If

        clZag.Dispose()

        Return bCancel
    End Function

        ''' <summary>
        ''' Finds the header row by its old id; with a message the row is deleted and an error
        ''' shown, and with none the row takes the new id and new items are allowed.
        ''' </summary>
        Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
            Dim rowOldID As Integer = GVZag.LocateByValue(0, colREZ_ID, OldID)
            If Not String.IsNullOrWhiteSpace(sMessage) Then
                ' LocateByValue gives a negative handle when no row matches, so both checks skip
                ' the grid change if the row is gone.
                If rowOldID <> Integer.MinValue AndAlso rowOldID >= 0 Then
                    GVZag.DeleteRow(rowOldID)
                End If
                ' A numeric message is treated as a resource number for LR; any other text is
                ' shown as it is, after "CallBack: ".
                If IsNumeric(sMessage) Then
                    ErrorMessage(LR(sMessage))
                Else
                    ErrorMessage("CallBack: " & sMessage)
                End If
            Else
                If rowOldID <> Integer.MinValue AndAlso rowOldID >= 0 Then
                    GVZag.SetRowCellValue(rowOldID, colREZ_ID, newID)
                    btnNovaStavka.Enabled = True
                End If

            End If

        End Sub

#End Region

#Region "Snimanje stavki"
    Private Function SnimiStavku() As Boolean
        If trenutnoPravo < 2 Then
            If isNew Then
                WarningMessage(LR(2180))
            Else
                WarningMessage(LR(2180))
            End If
            Return False
        End If
        ' In online mode an item needs its header's saved id; the id is reread from the focused
        ' row, and if it is still negative the header's save has not filled it in yet.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            'imamo posla
            If zagId < 0 Then
                zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID)
                If zagId < 0 Then
                    WarningMessage(LR(2843))
                    Return False
                End If
            End If
        End If

        Dim bCancel As Boolean = True
        Dim sPoruka As String = ""
        Dim focusCntrl As Control = Nothing

        If txtSifraOpis.Text = "" Then
            sPoruka = LR(176) & vbCrLf
            sPoruka &= " - " & LR(1118) & vbCrLf
            focusCntrl = txtSifraOpis
        End If
        ' A quantity of zero counts as missing; the LR(176) heading is added only if the code
        ' check did not already add it.
        If ceIzlaz.EditValue = 0 Then
            If String.IsNullOrEmpty(sPoruka) Then
                sPoruka = LR(176) & vbCrLf
                focusCntrl = ceIzlaz
            End If
            sPoruka &= " - " & lblIzlaz.Text & vbCrLf
        End If

        If sPoruka <> "" Then
            WarningMessage(sPoruka & vbCrLf & LR(352))
            ' Each check that adds to sPoruka also sets focusCntrl, so it is not Nothing here.
            focusCntrl.Focus()
            Return False
        End If

        ' Article display fields come from myArtikalStruktura, so it must describe the chosen
        ' article before saving; status and parent id are always 0.
        With clSta
            .P01_RES_ID = staId
            .P02_REZ_ID = zagId
            .P03_RES_SIFRA = txtSifra.Text
            .P04_RES_SIFRAOPIS = txtSifraOpis.Text
            .P05_RES_KOLICINA = ceIzlaz.EditValue
            .P11_RES_VPC = ceVPC.EditValue
            .P12_RES_MPC = ceMPC.EditValue
            .P22_RES_VPV = txtVPV.Text
            .P24_RES_MPV = ceMPV.EditValue
            .P30_RES_SERBR = txtSerBr.Text
            .P31_RES_GARANCIJA = txtGarancija.Text
            .P32_RES_ROK = deRokTrajanja.EditValue
            .P33_RES_DODATNIOPIS = memoDodatniOpis.EditValue
            .P37_RES_STATUS = 0
            .P38_RES_OTACID = 0
            .P39_RES_USERID = New Guid(GetUser.UserID)
            .P40_RES_DATUM_VRIJEME = Now
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_NAZIV = txtSifraOpis.Text
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_POS_PLUKASE = myArtikalStruktura.POS_PLUKase
            .F03_ART_PROIZVID = myArtikalStruktura.Proizvodjac

            .F29_CUSTOMSUMMPV = 0

        End With

        ' Unlike the header save, the form name is passed here without lowercasing.
        Dim clSaveStaAsync As New classRMRevSnimiStaAsync(Me, isNew, clSta, Name)
        clSaveStaAsync.oldID = staId
        'start save thread
        SnimiStaThread = New Thread(New ThreadStart(AddressOf clSaveStaAsync.SnimiSta))
        SnimiStaThread.Name = "SnimiRMRevSta"
        SnimiStaThread.IsBackground = True
        SnimiStaThread.Start()

        ' True is returned as soon as the thread starts; a failed save is handled only through
        ' SnimiStaEnd.
        Return bCancel
    End Function
        ''' <summary>
        ''' Same handling as SnimiZagEnd for items, and the new id is also written straight into
        ''' dtSta.
        ''' </summary>
        Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
            Dim rowOldID As Integer = GVSta.LocateByValue(0, colRES_ID, OldID)
            If Not String.IsNullOrWhiteSpace(sMessage) Then
                If rowOldID <> Integer.MinValue AndAlso rowOldID >= 0 Then
                    GVSta.DeleteRow(rowOldID)
                End If
                If IsNumeric(sMessage) Then
                    ErrorMessage(LR(sMessage))
                Else
                    ErrorMessage("CallBack: " & sMessage)
                End If
            Else
                If rowOldID <> Integer.MinValue AndAlso rowOldID >= 0 Then
                    ' A row handle is not the same as the index in dtSta once the view is sorted
                    ' or filtered, so it is converted before indexing dtSta.Rows.
                    Dim rowSource As Integer = GVSta.GetDataSourceRowIndex(rowOldID)
                    dtSta.Rows(rowSource)("RES_ID") = newID
                    GVSta.SetRowCellValue(rowOldID, colRES_ID, newID)
                End If
            End If

        End Sub
#End Region

#Region "UI"

    ''' <summary>
    ''' Resets every header editor; the three combos go back to their first item, which is type 0
    ''' for cboVrstaReversa.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = String.Empty
        deDatum.EditValue = Nothing
        txtObrJed.Text = String.Empty
        txtNapomena.Text = String.Empty
        txtNapomena2.Text = String.Empty
        lbnObrJed.Text = String.Empty
        txtOvlasteniServis.Text = String.Empty
        lbnOvlasteniServis.Text = String.Empty
        txtKupac.Text = String.Empty
        lbnKupac.Text = String.Empty
        txtPrimalac.Text = String.Empty
        txtPrimalacOpis.Text = String.Empty

        cboNacinIsporuke.SelectedIndex = 0
        cboStatusIsporuke.SelectedIndex = 0
        cboVrstaReversa.SelectedIndex = 0

        ' The delivery number starts as the text "0", not blank.
        txtBrojIsporuke.Text = 0
        txtOtpremnica.Text = String.Empty
        deDPO.EditValue = Nothing
        deDatumOtpreme.EditValue = Nothing

        MRUPodVD.Text = ""

    End Sub

    ''' <summary>
    ''' Numeric editors are reset to a formatted zero: quantity and wholesale price use the
    ''' precision values gK and gZ, the other amounts use 2 decimals.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = ""
        txtSifraOpis.Text = String.Empty
        ceIzlaz.EditValue = FMDec(0, gK)
        ceVPC.EditValue = FMDec(0, gZ)
        txtVPV.Text = FMDec(0, 2)
        txtPorez.Text = FMDec(0, 2)
        txtIzlazPorez.Text = FMDec(0, 2)
        ceMPC.Text = FMDec(0, 2)
        ceMPV.Text = FMDec(0, 2)
        txtTarifa.Text = ""
        txtPorezPos.Text = ""
        deRokTrajanja.EditValue = Nothing
        deRokTrajanja.Text = ""
        txtSerBr.Text = String.Empty
        txtGarancija.Text = String.Empty

        memoDodatniOpis.EditValue = String.Empty
    End Sub

    ''' <summary>
    ''' Mode 0 shows the browse view with btnIzlaz as Cancel; mode 1 shows the header panel and mode
    ''' 2 the item panel, each with its own cancel button.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        Select Case iNacin
            Case 0     'zakljucavamna dno gdje su tabele
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = btnIzlaz
                Me.Text = NaslovForme
            Case 1     'otkljucavanje dna za snimanje zaglavlja
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select

        ' Any mode other than 0 hides the tree, grids and toolbar buttons, so only the open panel
        ' can be used; a value outside 0 to 2 hides them without showing a panel.
        If iNacin = 0 Then

            TLV.Visible = True
            SCC.Visible = True
            GroupControl2.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True

            GCSta.TabStop = True
        Else
            TLV.Visible = False
            SCC.Visible = False
            GroupControl2.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False

            GCSta.TabStop = False
        End If
    End Sub

    Private Sub NovoZagljavlje()
        ' Does nothing when the button is disabled, the user's level is below 2 or no account is
        ' selected.
        If Not btnNovoZaglavlje.Enabled Then Return

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179))
            Exit Sub
        End If

        If _Konto = 0 Then Exit Sub

        ClearZaglavlje()

        isNew = True

        clZag = New classRMRevZag
        ' The header gets a temporary id from NewInt until the background save returns the saved
        ' one.
        zagId = NewInt()

        ' The next revers number is worked out from the current account and the user's working
        ' year.
        txtBroj.Text = clZag.DajMiNoviBrojReversa(_Konto, gUserGodina)
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        myFazRowIndex = 0

        GVZag.ClearColumnsFilter()

        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()

        isLoading = False

    End Sub

    ''' <summary>
    ''' With pritisnutoJeDugme True, the button must be enabled and the item panel is opened; with
    ''' False, only the fields, isNew, clSta and staId are reset and the layout is left as it is.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not btnNovaStavka.Enabled Then Return
        End If
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        ' Nothing happens when the focused header handle is Integer.MinValue or -2147483646, so an
        ' item always belongs to a real header row.
        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID)

            ClearStavke()

            If pritisnutoJeDugme Then

                GVSta.ClearColumnsFilter()

                SwitchControls(True)
                LockBasicWindow(2)

                myFasRowIndex = 0
                Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_DOK) & ")"
            End If

            isNew = True
            clSta = New classRMRevSta
            staId = NewInt()

            txtSifra.Focus()
            txtSifra.Select()
        End If
    End Sub

    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled Then Return
        ' Editing needs level 3 or 5 exactly, which is stricter than the level of 2 or more needed
        ' to create.
        If trenutnoPravo <> 3 And trenutnoPravo <> 5 Then
            WarningMessage(LR(2169))
            Exit Sub
        End If

        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            ' The focused handle is kept in myFazRowIndex, because SnimiZaglavlje updates that row
            ' after an edit.
            myFazRowIndex = GVZag.FocusedRowHandle
            SetHourGlass(True)

            ClearZaglavlje()
            LoadZaglavlje()

            LockBasicWindow(1)

            isNew = False

            txtBroj.Focus()
            txtBroj.Select()
            SetHourGlass(False)
            isLoading = False
        End If

    End Sub

    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not btnIzmjeniStavku.Enabled Then Exit Sub
        End If

        If trenutnoPravo <> 3 And trenutnoPravo <> 5 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        If Not (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then
            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID)


            ' An item is loaded only when a real item row is focused; otherwise the method ends
            ' without changing isNew.
            If GVSta.FocusedRowHandle >= 0 Then
                ClearStavke()
                LoadStavku()

                If pritisnutoJeDugme Then
                    ' Both branches refresh the article data for the loaded code; only the button
                    ' path also clears filters and opens the item panel.
                    PostaviStvariZaArtikal(txtSifra.EditValue, False)

                    GVSta.ClearColumnsFilter()

                    SwitchControls(True)
                    LockBasicWindow(2)
                    ' The edited item's row handle is kept in myFasRowIndex, and the title shows
                    ' the parent header's document number.
                    myFasRowIndex = GVSta.FocusedRowHandle()
                    Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_DOK) & ")"
                Else
                    PostaviStvariZaArtikal(txtSifra.EditValue, False)
                End If

                isNew = False

                txtSifra.Focus()
                txtSifra.Select()
            End If
        End If
    End Sub

#End Region

End Class
