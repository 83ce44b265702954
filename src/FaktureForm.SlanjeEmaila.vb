' Builds and emails invoice reports from the focused row of the header grid GVZag, and handles two
' context-menu actions on that row. Both email routines work the same way. Each derives a title,
' an attachment name and an HTML body from the focused header row. Each then turns the first
' sorted column of the item grid GVSta into an SQL ORDER BY fragment and fills slots 0 to 22 of a
' parameter array. Everything then goes to classGKDnevni.Slanje_Emaila_Reporta under the report
' name RMFaktura. The electronic variant also normalises and extends the CC list, supports a
' resend mode and passes True as the final flag.
Imports LineWin.modConstants
Imports LineWin.modMain

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors.Repository

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends the standard invoice email, with OsnovniEmail as the main address and ListaCCEmailova
    ''' as the CC list, both forwarded as given. A row must be focused in GVZag, because the title,
    ''' date, ID and subtype are all read from it.
    ''' </summary>
    Private Sub SlanjeEmaila_bez_i_sa_CC(ByVal OsnovniEmail As String, ByVal ListaCCEmailova As String)
        Dim nazivReporta As String = ""
        Dim nazivEmail As String = ""
        Dim sBody As String = ""

        ' The three invoice kinds use text 1203 as the prefix and every other document kind uses
        ' 1523. The title joins prefix and document number with a space and the attachment name
        ' uses an underscore, so prefix P and document 15 give "P 15" and "P_15".
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            nazivReporta = String.Format("{0} {1}", LR(1203), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
            nazivEmail = String.Format("{0}_{1}", LR(1203), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
        Else
            nazivReporta = String.Format("{0} {1}", LR(1523), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
            nazivEmail = String.Format("{0}_{1}", LR(1523), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
        End If

        'Check da li je nesto sortirano
        Dim ColumnName, SortOrder As String
        ' SortedColumns(0) throws when the item grid has no sorted column, and the catch then
        ' falls back to the row ID, ascending.
        Try
            ColumnName = GVSta.SortedColumns(0).FieldName
            SortOrder = GVSta.SortedColumns(0).SortOrder.ToString
        Catch ex As Exception
            ColumnName = "dbo.tblRMSta.RMS_ID"
            SortOrder = "Ascending"
        End Try

        'Napravi SQL Orberby jer su ovi nazivi Ascending i DESC ne poklapaju se sa SQL
        If SortOrder = "Ascending" Then
            SortOrder = "ASC"
        Else
            SortOrder = "DESC"
        End If

        ' Maps grid field names to table-qualified columns plus direction; RMS_SIFRA is sent as
        ' the article table's ART_SIFRA. Example: ART_NAZIV sorted Descending yields
        ' "dbo.tblArtikli.ART_NAZIV DESC". The catch fallback "dbo.tblRMSta.RMS_ID" matches no
        ' case and lands in Case Else as "dbo.tblRMSta.RMS_ID ASC". Any unlisted field likewise
        ' drops the grid's direction.
        Select Case ColumnName
            Case ""
                ColumnName = "dbo.tblRMSta.RMS_ID ASC"
            Case "RMS_SIFRA"
                ColumnName = "dbo.tblArtikli.ART_SIFRA " & SortOrder
            Case "ART_KATBR"
                ColumnName = "dbo.tblArtikli.ART_KATBR " & SortOrder
            Case "ART_NAZIV"
                ColumnName = "dbo.tblArtikli.ART_NAZIV " & SortOrder
            Case "ART_JM"
                ColumnName = "dbo.tblArtikli.ART_JM " & SortOrder
            Case "ART_GRUPA"
                ColumnName = "dbo.tblArtikli.ART_GRUPA " & SortOrder
            Case "AGP_NAZIV"
                ColumnName = "dbo.tblArtGrupe.AGP_NAZIV " & SortOrder
            Case "RMS_IZLAZ"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZ " & SortOrder
            Case "RMS_NC"
                ColumnName = "dbo.tblRMSta.RMS_NC " & SortOrder
            Case "RMS_MARZA"
                ColumnName = "dbo.tblRMSta.RMS_MARZA " & SortOrder
            Case "RMS_VPC"
                ColumnName = "dbo.tblRMSta.RMS_VPC " & SortOrder
            Case "RMS_MPC"
                ColumnName = "dbo.tblRMSta.RMS_MPC " & SortOrder
            Case "RMS_POPUSTPOS"
                ColumnName = "dbo.tblRMSta.RMS_POPUSTPOS " & SortOrder
            Case "RMS_POPUSTV"
                ColumnName = "dbo.tblRMSta.RMS_POPUSTV " & SortOrder
            Case "RMS_IZLAZVPV"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZVPV " & SortOrder
            Case "RMS_IZLAZMPV"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZMPV " & SortOrder
            Case Else
                ColumnName = "dbo.tblRMSta.RMS_ID ASC"
        End Select

        ' The document date cell goes into {1} unformatted, so it appears as the value's default
        ' string form. The electronic variant formats it as a short date instead. The extra text
        ' from Get_sBody_Dodatak is appended after the signature.
        sBody = String.Format("Poštovani,<br />U prilogu je {0} od {1}<br />S poštovanjem,<br />{2} {3}", New Object() {nazivReporta, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), modMain.GetUser.Prezime, modMain.GetUser.Ime})

        sBody += Get_sBody_Dodatak()


        ' Positional report parameters; their meaning depends on index, so the order must match
        ' what Slanje_Emaila_Reporta expects. Only indexes 0 to 22 are assigned.
        Dim FieldValues(23) As Object

        FieldValues(0) = GVZag.GetFocusedRowCellValue(colRMZ_PodVD)
        Dim FakturaText As String = LR(CInt(GetFirma.FakturaText))
        Dim PredRacunText As String = LR(CInt(GetFirma.PredracunText))

        ' For invoice kinds, slot 1 starts from the firm's FakturaText and is replaced by text
        ' 2545 for the "Avansna faktura" subtype. DefDok then adjusts it: 1 appends text 1250
        ' after a slash, 2 and 7 replace it outright, and any other value keeps it. Because DefDok
        ' 2 is applied later, it overrides the subtype text.
        If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
            If GVZag.GetFocusedRowCellValue(colRMZ_PodVD) = "Avansna faktura" Then
                FakturaText = LR(2545)
            End If

            Select Case GetUser.DefDok
                Case 1
                    FakturaText = String.Format("{0}/{1}", FakturaText, LR(1250))
                Case 2
                    FakturaText = LR(1525)
                Case 7
                    FakturaText = LR(2104)
            End Select

            FieldValues(1) = FakturaText
        Else
            ' Non-invoice kinds use the firm's PredracunText, which is replaced by text 1525 only
            ' when DefDok is 2.
            If GetUser.DefDok = 2 Then PredRacunText = LR(1525)
            FieldValues(1) = PredRacunText
        End If

        FieldValues(2) = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        FieldValues(3) = GetUser.DefDok
        FieldValues(4) = GetUser.Memo
        FieldValues(5) = "0"
        ' Slot 6 carries the user's PrikazPrimaoca setting as a bit only for the three invoice
        ' kinds; every other kind forces "0".
        If (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.ProizvodneFakture) Or (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) Then
            FieldValues(6) = BooleanUBit(GetUser.PrikazPrimaoca)
        Else
            FieldValues(6) = "0"
        End If
        FieldValues(7) = BooleanUBit(GetUser.PrikazRokInfo)
        FieldValues(8) = BooleanUBit(GetUser.PrikazMasaZapreminaInfo)
        FieldValues(9) = BooleanUBit(GetUser.PrikazDodatniOpis)
        FieldValues(10) = BooleanUBit(GetUser.PrikazSerBrojevi)
        ' The ORDER BY fragment built above travels to the report in slot 11.
        FieldValues(11) = ColumnName
        FieldValues(12) = "0"
        FieldValues(13) = "0"
        FieldValues(14) = False
        FieldValues(15) = GetUser.DefOznaka
        FieldValues(16) = GetUser.PrikazPopustInfo
        FieldValues(17) = GetUser.PrikazPorezInfo
        FieldValues(18) = "0"
        FieldValues(19) = CShort(vrstaDokumenta)
        FieldValues(20) = "0"
        FieldValues(21) = False
        FieldValues(22) = False

        ' The final False separates this plain send from the electronic one, which passes True
        ' here.
        classGKDnevni.Slanje_Emaila_Reporta("RMFaktura", FieldValues, nazivEmail, OsnovniEmail, nazivReporta, sBody, ListaCCEmailova, False)
    End Sub

    ''' <summary>
    ''' Electronic variant of the send. Ponovi "1" means a resend and any other value a first send.
    ''' PartnerID is appended after a space to every title this method builds.
    ''' </summary>
    Private Sub SlanjeEmaila_bez_i_sa_CC_Elektonska(ByVal OsnovniEmail As String, ByVal ListaCCEmailova As String, ByVal Ponovi As String, ByVal PartnerID As String)
        Dim nazivReporta As String = ""
        Dim nazivEmail As String = ""
        Dim sBody As String = ""

        ' Null addresses become empty strings before trimming, so the emptiness checks below see
        ' "" rather than Nothing.
        OsnovniEmail = NullToPrazno(OsnovniEmail).Trim
        ListaCCEmailova = NullToPrazno(ListaCCEmailova).Trim

        ' For two specific firm JIB values, a fixed extra address is added to CC. It becomes the
        ' whole list when the list is empty; otherwise it is appended after a semicolon, so "a@x"
        ' becomes "a@x;" followed by that address.
        If GetFirma.JIB = "4200419860003" Then
            If NullToPrazno(ListaCCEmailova) = "" Then
                ListaCCEmailova = "izlazne.fakture@firma-a.example"
            Else
                ListaCCEmailova = ListaCCEmailova & ";" & "izlazne.fakture@firma-a.example"
            End If
        ElseIf GetFirma.JIB = "4200001040000" Then
            If NullToPrazno(ListaCCEmailova) = "" Then
                ListaCCEmailova = "fakture@firma-b.example"
            Else
                ListaCCEmailova = ListaCCEmailova & ";" & "fakture@firma-b.example"
            End If
        End If

        ' Invoice kinds take text 3309 as the title and prefix it with "Ponovljena " on a resend.
        ' The attachment name still uses 1203, so it is identical for first and repeated sends.
        ' Example: document 15, partner 7, resend gives "Ponovljena <text 3309> 15 7".
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            If Ponovi = "1" Then
                nazivReporta = String.Format("{0} {1}", "Ponovljena " & LR(3309), GVZag.GetFocusedRowCellValue(colRMZ_DOK)) & " " & PartnerID
            Else
                nazivReporta = String.Format("{0} {1}", LR(3309), GVZag.GetFocusedRowCellValue(colRMZ_DOK)) & " " & PartnerID
            End If
            nazivEmail = String.Format("{0}_{1}", LR(1203), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
        Else
            nazivReporta = String.Format("{0} {1}", LR(1523), GVZag.GetFocusedRowCellValue(colRMZ_DOK)) & " " & PartnerID
            nazivEmail = String.Format("{0}_{1}", LR(1523), GVZag.GetFocusedRowCellValue(colRMZ_DOK))
        End If

        'Check da li je nesto sortirano
        Dim ColumnName, SortOrder As String
        ' Same sort extraction as the standard send, with the row ID ascending as the fallback
        ' when nothing is sorted.
        Try
            ColumnName = GVSta.SortedColumns(0).FieldName
            SortOrder = GVSta.SortedColumns(0).SortOrder.ToString
        Catch ex As Exception
            ColumnName = "dbo.tblRMSta.RMS_ID"
            SortOrder = "Ascending"
        End Try

        'Napravi SQL Orberby jer su ovi nazivi Ascending i DESC ne poklapaju se sa SQL
        If SortOrder = "Ascending" Then
            SortOrder = "ASC"
        Else
            SortOrder = "DESC"
        End If

        ' Same field-to-column mapping as the standard send; the two lists must be kept in step
        ' when a sortable column is added.
        Select Case ColumnName
            Case ""
                ColumnName = "dbo.tblRMSta.RMS_ID ASC"
            Case "RMS_SIFRA"
                ColumnName = "dbo.tblArtikli.ART_SIFRA " & SortOrder
            Case "ART_KATBR"
                ColumnName = "dbo.tblArtikli.ART_KATBR " & SortOrder
            Case "ART_NAZIV"
                ColumnName = "dbo.tblArtikli.ART_NAZIV " & SortOrder
            Case "ART_JM"
                ColumnName = "dbo.tblArtikli.ART_JM " & SortOrder
            Case "ART_GRUPA"
                ColumnName = "dbo.tblArtikli.ART_GRUPA " & SortOrder
            Case "AGP_NAZIV"
                ColumnName = "dbo.tblArtGrupe.AGP_NAZIV " & SortOrder
            Case "RMS_IZLAZ"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZ " & SortOrder
            Case "RMS_NC"
                ColumnName = "dbo.tblRMSta.RMS_NC " & SortOrder
            Case "RMS_MARZA"
                ColumnName = "dbo.tblRMSta.RMS_MARZA " & SortOrder
            Case "RMS_VPC"
                ColumnName = "dbo.tblRMSta.RMS_VPC " & SortOrder
            Case "RMS_MPC"
                ColumnName = "dbo.tblRMSta.RMS_MPC " & SortOrder
            Case "RMS_POPUSTPOS"
                ColumnName = "dbo.tblRMSta.RMS_POPUSTPOS " & SortOrder
            Case "RMS_POPUSTV"
                ColumnName = "dbo.tblRMSta.RMS_POPUSTV " & SortOrder
            Case "RMS_IZLAZVPV"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZVPV " & SortOrder
            Case "RMS_IZLAZMPV"
                ColumnName = "dbo.tblRMSta.RMS_IZLAZMPV " & SortOrder
            Case Else
                ColumnName = "dbo.tblRMSta.RMS_ID ASC"
        End Select

        ' A resend gets an extra opening paragraph before the title line and drops the "U prilogu
        ' je" wording. Both branches format the document date as a short date.
        If Ponovi = "1" Then
            sBody = "Poštovani,<br />Ponovo Vam šaljemo fakturu, pošto uplatu za istu niste izvršili ili niste dobili ovu fakturu. <br /> <br />"
            sBody += String.Format("{0} od {1}<br />S poštovanjem,<br />{2} {3}", New Object() {nazivReporta, FormatDateTime(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), DateFormat.ShortDate), modMain.GetUser.Prezime, modMain.GetUser.Ime})
        Else
            sBody = String.Format("Poštovani,<br />U prilogu je {0} od {1}<br />S poštovanjem,<br />{2} {3}", New Object() {nazivReporta, FormatDateTime(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), DateFormat.ShortDate), modMain.GetUser.Prezime, modMain.GetUser.Ime})
        End If

        sBody += Get_sBody_Dodatak()

        Dim FieldValues(23) As Object
        FieldValues(0) = GVZag.GetFocusedRowCellValue(colRMZ_PodVD)
        ' Slot 1 is chosen by the same rules as in the standard send: subtype text, then the
        ' DefDok override, with the PredracunText path for non-invoice kinds.
        Dim FakturaText As String = LR(CInt(modMain.GetFirma.FakturaText))
        Dim PredRacunText As String = LR(CInt(modMain.GetFirma.PredracunText))

        If (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.ProizvodneFakture) Then
            If GVZag.GetFocusedRowCellValue(colRMZ_PodVD) = "Avansna faktura" Then
                FakturaText = LR(2545)
            End If

            Select Case modMain.GetUser.DefDok
                Case 1
                    FakturaText = String.Format("{0}/{1}", FakturaText, LR(1250))
                Case 2
                    FakturaText = LR(1525)
                Case 7
                    FakturaText = LR(2104)
            End Select
            FieldValues(1) = FakturaText
        Else
            If GetUser.DefDok = 2 Then PredRacunText = LR(1525)
            FieldValues(1) = PredRacunText
        End If

        FieldValues(2) = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        FieldValues(3) = GetUser.DefDok
        ' Slot 4 is 0 here, where the standard send passes the user's Memo.
        FieldValues(4) = 0
        FieldValues(5) = "0"
        If (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.ProizvodneFakture) Or (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) Then
            FieldValues(6) = BooleanUBit(GetUser.PrikazPrimaoca)
        Else
            FieldValues(6) = "0"
        End If
        FieldValues(7) = BooleanUBit(GetUser.PrikazRokInfo)
        FieldValues(8) = BooleanUBit(GetUser.PrikazMasaZapreminaInfo)
        FieldValues(9) = BooleanUBit(GetUser.PrikazDodatniOpis)
        FieldValues(10) = BooleanUBit(GetUser.PrikazSerBrojevi)
        FieldValues(11) = ColumnName
        FieldValues(12) = "0"
        FieldValues(13) = "0"
        FieldValues(14) = False
        ' A resend forces slot 15 to 1 instead of the user's DefOznaka.
        If Ponovi = "1" Then
            FieldValues(15) = 1
        Else
            FieldValues(15) = GetUser.DefOznaka
        End If

        FieldValues(16) = GetUser.PrikazPopustInfo
        FieldValues(17) = GetUser.PrikazPorezInfo
        FieldValues(18) = "0"
        FieldValues(19) = CShort(vrstaDokumenta)
        FieldValues(20) = "0"
        FieldValues(21) = False
        ' Slot 22 is True only in this electronic variant; the standard send passes False.
        FieldValues(22) = True

        classGKDnevni.Slanje_Emaila_Reporta("RMFaktura", FieldValues, nazivEmail, OsnovniEmail, nazivReporta, sBody, ListaCCEmailova, True)
    End Sub

    ''' <summary>
    ''' Opens ProvjeraPomEvidencijeForm as a child of the same MDI parent, keyed by the focused
    ''' header ID. In offline mode it only shows the not-available notice.
    ''' </summary>
    Private Sub cm_provjeraPomocneEvidencije_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_provjeraPomocneEvidencije.Click

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim provjeraForm As New ProvjeraPomEvidencijeForm With {.MdiParent = Me.MdiParent, .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))}
            provjeraForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub cm_razduziOdHotel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_razduziOdHotel.Click

        ' Acts only on a real data row, skipping the invalid handle (no focused row) and the
        ' auto-filter row.
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            ShowYesNo(LR(3138), LR(2154), LR(21), False)
            ' gYesNo is read after ShowYesNo returns, and processing continues for any value other
            ' than NO.
            If gYesNo <> ENUM_YES_NO.NO Then
                Dim KontoKupca As String = ""
                cPartner = New classPartneri(CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)))
                ' Customer account choice: partner TIP "254" selects the ...Pravno pair and any
                ' other type the ...Fizicko pair. Within each pair, the BH account applies when
                ' the partner's state equals the firm's DrzavaID, and the ST account applies
                ' otherwise.
                If cPartner.TIP = "254" Then
                    If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                        KontoKupca = GetFirma.KontoKupacBHPravno
                    Else
                        KontoKupca = GetFirma.KontoKupacSTPravno
                    End If
                ElseIf cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    KontoKupca = GetFirma.KontoKupacBHFizicko
                Else
                    KontoKupca = GetFirma.KontoKupacSTFizicko
                End If
                ' cPartner is a form field rather than a local, and it is disposed as soon as its
                ' type and state have been read.
                cPartner.Dispose()
                ' The focused header ID and the chosen account are passed to the hotel settlement
                ' routine.
                classServisiRM.Fakture_RazduziHotel(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), KontoKupca)
                ' The discount cell is zeroed in the grid so the focused row shows the new value
                ' without a reload. The user is then told to check payment methods and amounts in
                ' the invoice header.
                GVZag.SetFocusedRowCellValue(colRMZ_FAKPOPUST, 0)
                MsgBox("Provjerite načine plaćanja i iznos plaćanja u zaglavlju ove fakture", MsgBoxStyle.Information)
            End If
        End If

    End Sub

End Class
