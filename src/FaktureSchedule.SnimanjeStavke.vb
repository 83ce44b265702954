' Validates and saves one invoice item, prints the form's grid, keeps the layout and window
' settings for each user, and handles the pickers and lookups for the header fields. SnimiStavku
' checks access rights, the header ID and the required item fields, and then checks the minimum
' margin. It copies the editor values into clSta and, when online, starts a background thread with
' classSCHSniniStaAsync. SnimiStaEnd takes an old item ID, a new item ID and a message. It either
' removes the grid row or rewrites its ID. The picker forms return their choices through delegate
' callbacks, and the string fields trenutnidelegatPartner and trenutniDelegatKonta tell the shared
' callbacks which editors to fill.
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.ComponentModel

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when the save is refused or the input fails validation. A True result only
    ''' means the item passed validation and was handed off. When online, the database write runs
    ''' later on a separate thread, so True does not mean the row is stored.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        ' A right below 2 is treated as read-only. The warning text depends on isNew, but both
        ' messages share resource ID 2180.
        If trenutnoPravo < 2 Then
            If isNew Then
                Call WarningMessage(LR(2180, "Radi promjene potrebno pravo pristupa R/W !"))
            Else
                Call WarningMessage(LR(2180, "Radi brisanja stavke potrebno pravo pristupa R/W !"))
            End If
            Return False
        End If

        ' Online only: a negative zagid means the header has no database ID yet. The ID is re-read
        ' from the focused header row, and if that is still negative the item cannot be linked to
        ' a header and the save stops.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If zagid < 0 Then
                zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                If zagid < 0 Then
                    Call WarningMessage(LR(2843, "Žao nam je, niste u mogućnosti dodati stavku dokumentu jer je vaša zbirna faktura snimljena u bazu ali je kod snimanja faktura došlo do promjene ID-a!"))
                    Return False
                End If
            End If
        End If

        Dim bOK As Boolean = True
        Dim sMessage As String = ""
        Dim ctrl As Control = Nothing
        ' Problems are collected into one message so the user sees them all at once. ctrl ends up
        ' as the editor to focus. Every branch that appends text also sets ctrl or finds it
        ' already set, so ctrl is not Nothing when the message is shown.
        Dim msg = New System.Text.StringBuilder
        If String.IsNullOrEmpty(txtSifra.Text) = True Then
            msg.AppendLine(LR(176, "Željeli bi vas zamoliti tu unesete potrebane informacije:"))
            msg.AppendLine(" - " & lblSifra.Text)
            ctrl = txtSifra
        End If
        ' The "please enter" heading is added only if no earlier check wrote it. Focus goes to
        ' quantity only when quantity is the first missing field.
        If ceKolicina.EditValue = 0 Then
            If msg.Length = 0 Then
                msg.AppendLine(LR(176, "Željeli bi vas zamoliti tu unesete potrebane informacije:"))
                ctrl = ceKolicina
            End If
            msg.AppendLine(" - " & lblKolicina.Text)
        End If
        If String.IsNullOrEmpty(lbnNaziv.Text) = True Then
            msg.AppendLine(LR(177, "Neispravna šifra "))
            msg.AppendLine(" - " & lblSifra.Text)
            ctrl = txtSifra
        End If
        ' A wholesale price of zero or less is rejected. ctrl is only taken when no earlier check
        ' claimed the focus.
        If ceVPC.EditValue <= 0D Then
            msg.AppendLine(LR(266, "VPC poreza  mora biti ") & " VPC <> 0")
            If ctrl Is Nothing Then ctrl = ceVPC
        End If
        ' Re-checks the code against the price list for _Konto even when a name label is already
        ' filled. An empty name clears the label and puts the focus back on the code.
        If String.IsNullOrWhiteSpace(classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)) = True Then
            lbnNaziv.Text = String.Empty
            msg.AppendLine(LR(177, "Neispravna šifra "))
            msg.AppendLine(" - " & lblSifra.Text)
            ctrl = txtSifra
        End If

        sMessage = msg.ToString
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            Call WarningMessage(sMessage & vbCrLf & LR(352, "Sa zvjezdicom (*) označena polja su obavezna !"))
            ctrl.Focus()
            bOK = False
            Return bOK
        End If

        ' The minimum-margin rule is skipped when the focused header's code is "RR", and also for
        ' an article whose Vrsta is "347" or whose MinimalnaMarza is 0.
        If GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA) <> "RR" Then
            If myArtikalStruktura.MinimalnaMarza <> 0 AndAlso myArtikalStruktura.Vrsta <> "347" Then
                Dim mark As Decimal
                ' The margin percentage is Marza / NC * 100, rounded to gZ + 1 decimals. For
                ' example, NC 80 and Marza 20 give 25; with a minimum of 30 the save is refused. A
                ' zero NC counts as 100% so that there is no division by zero.
                If ceNC.EditValue = 0D Then
                    mark = 100
                Else
                    mark = FMDec(ceMarza.EditValue / ceNC.EditValue * 100, gZ + 1)
                End If
                If mark < myArtikalStruktura.MinimalnaMarza Then
                    Call WarningMessage(LR(1157, "RUC nije valjan, provjerite da li postoje granične cijene, eventualno javite se računovodstvu."))
                    Return False
                End If
            End If
        End If

        If priDT IsNot Nothing Then priDT.Clear()
        ' clSta carries the item to the save thread. Its P fields come from the editors, and its F
        ' fields come from myArtikalStruktura, which describes the current article.
        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = txtSifra.Text
            .P05_RMS_IZLAZ = ceKolicina.EditValue

            .P06_RMS_UNESENIBARKOD = myUneseniBarKod

            .P09_RMS_NC = ceNC.EditValue
            .P10_RMS_MARZA = ceMarza.EditValue
            .P11_RMS_VPC = ceVPC.EditValue
            .P12_RMS_MPC = ceMPC.EditValue
            .P13_RMS_POPUSTPOS = cePopustPos.EditValue
            .P14_RMS_POPUSTV = cePopust.EditValue
            ' With a position discount and no breakdown text, a four-part formula is built with
            ' the discount first. For example, 10 becomes "10.00+0.00+0.00+0.00", depending on
            ' regional number formatting. Spaces are then removed from the formula. With no
            ' discount, both discount fields are emptied.
            If cePopustPos.EditValue <> 0D Then
                If String.IsNullOrWhiteSpace(txtPopustRacunica.Text) = True Then
                    .P15_RMS_POPUSTRACUNICA = FormatNumber(CStr(cePopustPos.EditValue), 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2)
                Else
                    .P15_RMS_POPUSTRACUNICA = txtPopustRacunica.Tag
                End If
                .P15_RMS_POPUSTRACUNICA = .P15_RMS_POPUSTRACUNICA.Replace(" ", "").Trim
                ' A default description of four parts matches the four-part formula. When a
                ' description exists, the Tag is stored, not the visible text.
                If String.IsNullOrWhiteSpace(txtPopustOpis.Text) = True Then
                    .P16_RMS_POPUSTOPIS = "Osnovni+Ne+Ne+Ne"
                Else
                    .P16_RMS_POPUSTOPIS = txtPopustOpis.Tag
                End If
            Else
                .P15_RMS_POPUSTRACUNICA = String.Empty
                .P16_RMS_POPUSTOPIS = String.Empty
            End If
            .P17_RMS_TARIFA = LookUpTarifa.EditValue
            .P18_RMS_POREZPOS = txtPorezPos.Text
            .P19_RMS_POREZ = txtPorez.Tag
            .P30_RMS_SERBR = txtSerBr.Text
            .P31_RMS_GARANCIJA = txtGarancija.Text
            ' For retail, wholesale and production invoices the field holds the expiry date as
            ' text, or is empty. For other document kinds it holds the free-text delivery term.
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                If deRokTrajanja.Text = "" Then
                    .P32_RMS_ROK = String.Empty
                Else
                    .P32_RMS_ROK = DatToStr(deRokTrajanja.EditValue)
                End If
            Else
                .P32_RMS_ROK = txtRokIsporuke.Text
            End If
            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_POS_PLUKASE = myArtikalStruktura.POS_PLUKase
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F03_ART_PROIZVID = myArtikalStruktura.Proizvodjac
            .F10_RMS_MARZAPOS = ceMarzaPos.EditValue
            ' The total with tax adds the item tax times the outgoing quantity to
            ' P27_RMS_IZLAZVPV, rounded to 2 decimals.
            .F29_CUSTOMSUMMPV = FMDec(.P27_RMS_IZLAZVPV + (.P19_RMS_POREZ * .P05_RMS_IZLAZ), 2)
        End With

        ' Offline, the item is only loaded into clSta here and nothing is written. Online, the old
        ' staid travels with the job so the result can be matched to the grid row later.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim snimanjeRMS As New classSCHSniniStaAsync(Me, isNew, clSta, Name)
            snimanjeRMS.oldID = staid
            Dim thSnimanjeRMS As New System.Threading.ThreadStart(AddressOf snimanjeRMS.SnimiSta)
            ' Reuses the SnimiZagThread field. It runs as a background thread, so it does not keep
            ' the process alive when the app exits.
            SnimiZagThread = New System.Threading.Thread(thSnimanjeRMS)
            SnimiZagThread.Name = "SnimiRMSta"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        End If

        Return bOK
    End Function

    '10072018
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' Finds the grid row by the ID it had before saving. LocateByValue returns
        ' Integer.MinValue when no row matches, so both branches guard against that.
        Dim rowindx As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)

        ' A non-empty message means the save failed, so the unsaved row is removed from the grid.
        ' A numeric message is read as a resource ID for LR, and any other text is shown as it is,
        ' with a "CallBack: " prefix.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowindx <> Integer.MinValue AndAlso rowindx >= 0 Then
                GVSta.DeleteRow(rowindx)
            End If
            If IsNumeric(sMessage) Then
                Call ErrorMessage(LR(CInt(sMessage)))
            Else
                Call ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If rowindx <> Integer.MinValue AndAlso rowindx >= 0 Then
                ' On success, the new ID is written into the backing DataTable row through its
                ' data-source index, because the grid handle and the table index can differ. It is
                ' also written into both grid views. GVSta2 is updated at the same row handle as
                ' GVSta.
                Dim DataSourceRowIndex As Integer = GVSta.GetDataSourceRowIndex(rowindx)
                dtSta.Rows(DataSourceRowIndex)("RMS_ID") = newID 'OldIDu upisati novi id tako da brisanje bude ok
                GVSta.SetRowCellValue(rowindx, colRMS_ID, newID)
                GVSta2.SetRowCellValue(rowindx, colRMS_ID2, newID)
            End If
        End If
    End Sub

#Region "Forma POPIS"

    Private Sub Popis()
        Dim sFirmaNaziv As String = "lorneTra EDI" & " - " & GetFirma.FirmaIme
        Dim ReportName As String = LR(109, "Pregled dokumenta")
        Dim ReportFooter As String = My.Application.Info.Copyright
        Dim ReportFooter2 As String = "[Page # of Pages #]"
        Dim ReportFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            ReportFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            ReportFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        Dim phf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {ReportFooter, ReportFooter2, ReportFooter3})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub PrintableComponentLink1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        ' The title box starts a quarter of the page width plus 40 in and is half the page wide.
        ' On an 800-wide page it runs from 240 to 640, with the text centred inside.
        Dim textBrick As TextBrick = e.Graph.DrawString(NaslovForme, System.Drawing.Color.Navy, New System.Drawing.RectangleF((CLng(e.Graph.ClientPageSize.Width) \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textBrick.Font = New System.Drawing.Font("Tahoma", 14, System.Drawing.FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(System.Drawing.StringAlignment.Center)

        Dim FirmaNaziv As String = GetFirma.FirmaIme
        ' The firm name sits top left in a fixed 150 by 25 box, so a long name may be clipped.
        Dim tbrid As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(FirmaNaziv, System.Drawing.Color.Black, New System.Drawing.RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        tbrid.Font = New System.Drawing.Font("Tahoma", 8.25, System.Drawing.FontStyle.Regular)
        tbrid.StringFormat = New BrickStringFormat(System.Drawing.StringAlignment.Near)
    End Sub

#End Region 'Forma POPIS

#Region "UserSettings"

    ''' <summary>
    ''' Settings are keyed as "UserID|FormName|Setting". Grid layouts and window settings are
    ''' restored only when the header layout file exists. The item grid layout also needs that file
    ''' and its own file.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXMLFaz) = True Then
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            ' Reads the start position, size, location, splitter and font. A missing setting or a
            ' bad value throws and is silently ignored, so any later settings in the block are
            ' skipped too.
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(String.Format("{0}|{1}|StartUp", GetUser.UserID, Me.Name)).Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|Size")).Value1), CInt(GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|Size")).Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|Location")).Value1), CInt(GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|Location")).Value2))
                SCC.SplitterPosition = CInt(GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")).Value1)
                TrenutnaVelicinaFonta = GetUser.UserSettings((GetUser.UserID & "|" & Me.Name.ToString & "|Font")).Value1
            Catch ex As Exception
            End Try

            If System.IO.File.Exists(putDoXMLFas) = True Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If

        ' The item editor layout is restored on its own, whether or not the grid files exist.
        If System.IO.File.Exists(putDoLayoutStavki) = True Then
            Me.LayoutStavki.RestoreLayoutFromXml(putDoLayoutStavki)
        End If
    End Sub

    ''' <summary>
    ''' Both grid layouts are always written. The item editor layout is written only when
    ''' bMijenjaoLayoutStavki says it changed.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)
        If bMijenjaoLayoutStavki = True Then
            Me.LayoutStavki.SaveLayoutToXml(putDoLayoutStavki)
        End If
        Dim _user2 As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _user2.SettingName = "Size"
        _user2.Value1 = Me.ClientSize.Width
        _user2.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(_user2, String.Format("{0}|{1}|Size", GetUser.UserID, Me.Name))
        _user2 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _user2.SettingName = "Location"
        _user2.Value1 = Me.Location.X
        _user2.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(_user2, String.Format("{0}|{1}|Location", GetUser.UserID, Me.Name))

        _user2 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _user2.SettingName = "StartUp"
        ' The start position is always stored as 0, and LoadUserSettings casts that value back
        ' into StartPosition.
        _user2.Value1 = 0
        _user2.Value2 = 0
        GetUser.UserSettings.Save(_user2, (GetUser.UserID & "|" & Me.Name.ToString & "|StartUp"))

        _user2 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _user2.SettingName = "SplitterPosition"
        _user2.Value1 = SCC.SplitterPosition
        _user2.Value2 = 0
        GetUser.UserSettings.Save(_user2, (GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition"))

        _user2 = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _user2.SettingName = "Font"
        _user2.Value1 = TrenutnaVelicinaFonta
        _user2.Value2 = 0
        GetUser.UserSettings.Save(_user2, (GetUser.UserID & "|" & Me.Name.ToString & "|Font"))
    End Sub

    ''' <summary>
    ''' Deletes the three layout files, ignoring any I/O error, and then closes the form.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If System.IO.File.Exists(putDoXMLFaz) = True Then
                System.IO.File.Delete(putDoXMLFaz)
            End If
            If System.IO.File.Exists(putDoXMLFas) = True Then
                System.IO.File.Delete(putDoXMLFas)
            End If
            If System.IO.File.Exists(putDoLayoutStavki) = True Then
                System.IO.File.Delete(putDoLayoutStavki)
            End If
        Catch
        End Try
        Me.Close()
    End Sub
#End Region 'UserSettings

#Region "Delegati"

#Region "Delegati Kupca, Primaoca, Vozaca, Prevoznika"
    Private Sub lblKupac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKupac.Click
        ' Sets trenutnidelegatPartner to "Kupac" before the picker opens, so PartnerPuniCallBack
        ' fills the customer fields.
        Using frmOdabirPartnera As New PartneriForm(1) '1=kupci
            trenutnidelegatPartner = "Kupac"
            frmOdabirPartnera.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            frmOdabirPartnera.StartPosition = FormStartPosition.WindowsDefaultLocation
            frmOdabirPartnera.ShowDialog(Me)
            frmOdabirPartnera.Close()
        End Using
    End Sub
    Private Sub lblVozac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVozac.Click
        Using frmOdabirVozaca As New FaktureVozaci
            frmOdabirVozaca.SetPartnerCallBack = New SetPartnerDelegat(AddressOf VozacCallBack)
            frmOdabirVozaca.ShowDialog(Me)
            frmOdabirVozaca.Close()
        End Using
    End Sub
    '04022019
    Private Sub lblKontoPar_Click(sender As System.Object, e As System.EventArgs) Handles lblKontoPar.Click
        ' Sets trenutniDelegatKonta to "Konto" before the picker opens, so KontoCallback fills the
        ' account fields.
        Using frmOdabirKonta As New KontniPlanForm
            trenutniDelegatKonta = "Konto"
            frmOdabirKonta.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
            frmOdabirKonta.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frmOdabirKonta.PosiljalacVrijednost = ""
            frmOdabirKonta.ShowDialog(Me)
            frmOdabirKonta.Close()
        End Using
    End Sub
    Private Sub lblPrimalac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrimalac.Click
        Using frmOdabirPartnera As New PartneriForm(1) '1=kupci
            frmOdabirPartnera.SetPrimalacCallBack = New SetPrimalacOpisDelegat(AddressOf PrimalacOpisCallBack)
            frmOdabirPartnera.PosiljalacVrijednost = String.Empty
            frmOdabirPartnera.ShowDialog(Me)
            frmOdabirPartnera.Close()
        End Using
    End Sub
    Private Sub lblObrJed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblObrJed.Click
        Using frmOdabirObrJed As New ObrJedForm
            frmOdabirObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            frmOdabirObrJed.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frmOdabirObrJed.PosiljalacVrijednost = ""
            frmOdabirObrJed.ShowDialog(Me)
            frmOdabirObrJed.Close()
        End Using
    End Sub
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using frmOdabirNapomene As New NapomeneForm
            frmOdabirNapomene.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            frmOdabirNapomene.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frmOdabirNapomene.ShowDialog(Me)
            frmOdabirNapomene.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Each chosen note is appended on a new line (CR LF) after any existing text, instead of
    ''' replacing it.
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) = True Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text & Chr(13) & Chr(10) & donesenaNapomena
        End If
    End Sub
    Private Sub txtBroj_GotFocus(sender As Object, e As EventArgs)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Skipped while isLoading. A code with a known name just shows that name. Otherwise the
    ''' chart-of-accounts picker opens, searching by name when the text starts with "-" and by code
    ''' otherwise. Cancelling the picker clears the field and cancels validation, which keeps the
    ''' focus in the field.
    ''' </summary>
    Private Sub txtKontoPar_Validating(sender As Object, e As CancelEventArgs) Handles txtKontoPar.Validating
        If isLoading Then Return
        Dim txt As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            cKonto = New classKonta(txt.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPar.Text = cKonto.NazivKonta
            Else
                Dim frmOdabirKonta As New KontniPlanForm
                trenutniDelegatKonta = "Konto"
                frmOdabirKonta.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If txt.Text.StartsWith("-") Then
                    frmOdabirKonta.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                Else
                    frmOdabirKonta.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
                End If
                frmOdabirKonta.PosiljalacVrijednost = txt.Text
                If frmOdabirKonta.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    lbnKontoPar.Text = ""
                    If e IsNot Nothing Then e.Cancel = True
                End If
                frmOdabirKonta.Close()
                frmOdabirKonta.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPar.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Remembers the value on entry, so Validating reruns the customer lookup only when the text
    ''' actually changed.
    ''' </summary>
    Private Sub txtKupac_GotFocus(sender As Object, e As EventArgs) Handles txtKupac.GotFocus
        oldKupac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        If CType(sender, DevExpress.XtraEditors.TextEdit).Text <> String.Empty Then lblUpozorenje.Text = partnerPorukaUpozorenja
    End Sub

    ''' <summary>
    ''' An emptied field resets every customer-dependent value: the name, both book settings, the
    ''' warning and the partner type.
    ''' </summary>
    Private Sub txtKupac_Validating(sender As Object, e As CancelEventArgs) Handles txtKupac.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            If (oldKupac <> txt.Text) Then
                If KupacLostFocus(False, txt) = False Then e.Cancel = True
            End If
        Else
            lbnKupac.Text = "" : partnerKnjigaKIF = 0 : partnerKnjigaKUF = 0 : partnerPorukaUpozorenja = "" : PartnerTipPartnera = ""
        End If
    End Sub

    ''' <summary>
    ''' Routed by trenutnidelegatPartner. A customer flagged for blocked invoicing is rejected, with
    ''' the code, name and KIF book cleared. An accepted customer sets the fields and the book
    ''' values, and a domestic customer sets bPoreskiTretmanSaPorezom to True. The "Vozac" case
    ''' fills only the driver fields.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        Select Case trenutnidelegatPartner
            Case "Kupac"
                If isZabranjeneFakture = True Then
                    txtKupac.Text = "" : lbnKupac.Text = "" : partnerKnjigaKIF = 0
                    Call WarningMessage(LR(2551, "Odabrani kupac nema mogućnost nastavka prodaje, molimo budite više oprezni."))
                    Exit Sub
                End If
                txtKupac.Text = PartnerSifra
                lbnKupac.Text = partnerNaziv
                partnerKnjigaKIF = knjigaKIF
                partnerKnjigaKUF = knjigaKUF
                partnerPorukaUpozorenja = porukaUpozorenja
                PartnerTipPartnera = TipPartnera
                If isDomaci = True Then
                    bPoreskiTretmanSaPorezom = True
                Else
                    bPoreskiTretmanSaPorezom = False
                End If

            Case "Vozac"
                txtVozac.Text = PartnerSifra
                lbnVozac.Text = partnerNaziv
            Case Else
        End Select
    End Sub
    Private Sub VozacCallBack(ByVal Sifra As String, ByVal Naziv As String)
        txtVozac.Text = Sifra
        lbnVozac.Text = Naziv
    End Sub
    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKontoPar.Text = konto
                lbnKontoPar.Text = naziv
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Like the customer field, this stores the value on entry, and Validating calls
    ''' PrimalacLostFocus only on a change. A failed lookup cancels validation.
    ''' </summary>
    Private Sub txtPrimalac_GotFocus(sender As Object, e As EventArgs) Handles txtPrimalac.GotFocus
        oldPrimalac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtPrimalac_Validating(sender As Object, e As CancelEventArgs) Handles txtPrimalac.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            If oldPrimalac <> txt.Text Then
                If PrimalacLostFocus(txt) = False Then e.Cancel = True
            End If
        End If
    End Sub
    Private Sub PrimalacOpisCallBack(ByVal PartnerSifra As String, ByVal opisPrimaocaPuni As String)
        txtPrimalac.Text = PartnerSifra
        txtPrimalacOpis.Text = opisPrimaocaPuni
    End Sub

#End Region 'Delegati Kupca, Primaoca, Vozaca, Prevoznika

#End Region 'Delegati

End Class
