' Builds the monthly electronic KUF or KIF VAT book either as a semicolon-separated CSV file or as
' a print preview, from rows a CloudGK web service returns for the chosen year and month.
' Export_Local drives everything: it fetches the rows, gives each one a TD code, then writes a
' header line starting "1", one line starting "2" per row, and a totals line starting "3". The
' print path does not re-query; it re-parses the "2" lines kept in BezTortePrint into a table for
' the report. The "reset numbering" checkbox is read from a company setting on load and written
' back on close.
Imports LineWin
Imports System.ServiceModel
Imports LineWin.CloudGK
Imports System.IO
Imports DevExpress.XtraReports.UI


Public Class GKElektroKUFKIF

    ''' <summary>
    ''' Twelve entries, one per month, in calendar order; the month combo's SelectedIndex (0–11) is
    ''' later turned into the month number by adding 1, so order here must stay January first.
    ''' </summary>
    Private nizMjeseci() As String = {LR(801, -1), LR(802, -1), LR(803, -1), LR(804, -1), LR(805, -1), LR(806, -1), LR(807, -1), LR(808, -1), LR(809, -1), LR(810, -1), LR(811, -1), LR(812, -1)}
    Private myTitle As String = "Elektronski KUF/KIF"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Lets FormClosing hand the settings save to BeginInvoke so the form can close without waiting
    ''' for it to finish.
    ''' </summary>
    Public Delegate Sub SnimiPromjeneDelegat(iNacin As Short)
    ''' <summary>
    ''' Saves the company setting named after EKUFKIF_RBR, passing iNacin through unchanged.
    ''' </summary>
    Private Sub SnimiIzmjene(iNacin As Short)
        SnimiPromjeneFirmaSettings(iNacin, FirmaSettingsEnum.EKUFKIF_RBR.ToString)
    End Sub

    ''' <summary>
    ''' The combos must be filled before anything reads their SelectedIndex, and the checkbox is set
    ''' last from the stored setting.
    ''' </summary>
    Private Sub GKElektroKUFKIF_Load(sender As Object, e As EventArgs) Handles Me.Load
        RESURSI()
        PopulateCboGodine()
        PopulateCboMjeseci()

        SetDefaults()

        ' If the setting is missing, the lookup throws and the catch treats that as "1", so a
        ' company with no stored value starts with renumbering switched on; any value other than
        ' "0" also checks the box.
        Dim jedinstven As String = "0"
        Try
            jedinstven = NullToPrazno(FirmaSettings()(FirmaSettingsEnum.EKUFKIF_RBR.ToString).Value1)
        Catch ex As Exception
            jedinstven = "1"
        End Try
        If jedinstven = "0" Then
            chkResetRBR.Checked = False
        Else
            chkResetRBR.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the checkbox back as "1" or "0", updating the existing setting or adding a new one
    ''' with uBazi = 0, then starts the save asynchronously with mode 0.
    ''' </summary>
    Private Sub GKElektroKUFKIF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If FirmaSettings().Contains(FirmaSettingsEnum.EKUFKIF_RBR.ToString) Then
            If chkResetRBR.Checked Then
                FirmaSettings()(FirmaSettingsEnum.EKUFKIF_RBR.ToString).Value1 = "1"
            Else
                FirmaSettings()(FirmaSettingsEnum.EKUFKIF_RBR.ToString).Value1 = "0"
            End If
        Else
            Dim kls As New classFirmaSettings
            kls.Naziv = FirmaSettingsEnum.EKUFKIF_RBR.ToString
            If chkResetRBR.Checked Then
                kls.Value1 = "1"
            Else
                kls.Value1 = "0"
            End If
            kls.Value2 = ""
            kls.uBazi = 0
            FirmaSettings.Add(kls, FirmaSettingsEnum.EKUFKIF_RBR.ToString)
        End If

        ' The save runs on a thread-pool thread after the form has begun closing, so its result
        ' and any error are not observed here.
        Dim dlgSnimiPromjene As New SnimiPromjeneDelegat(AddressOf SnimiIzmjene)
        dlgSnimiPromjene.BeginInvoke(0, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Fills label and button captions; the window title is reset to myTitle here and again after
    ''' each export, because Export_Local uses Me.Text as a progress display.
    ''' </summary>
    Private Sub RESURSI()
        lblGodina.Text = LR(853, -1)
        lblMjesec.Text = LR(813, -1)
        lblDatum.Text = LR(2616, -1)
        lblRBR.Text = LR(481, -1)

        btnOtkazi.Text = LR(15, 0)

        Me.Text = myTitle
    End Sub

    ''' <summary>
    ''' The report date defaults to today, formatted as a short date.
    ''' </summary>
    Private Sub SetDefaults()
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    ''' <summary>
    ''' Assumes nizGodina lists consecutive years starting at 2010, because the selected index is
    ''' converted back to a year as index + 2010 (for example, 2019 gives index 9).
    ''' </summary>
    Private Sub PopulateCboGodine()
        Dim userGodina As Integer = gUserGodina

        cboGodinaOd.Properties.Items.Clear()
        For Each godina As Integer In nizGodina
            cboGodinaOd.Properties.Items.Add(godina)
        Next
        ' In January the default period is last December, so if the user's working year equals the
        ' current year the previous year is selected; for example, 2024 in January selects index
        ' 13, which is 2023.
        If Month(Now) = 1 Then
            If userGodina <> Year(Now) Then
                cboGodinaOd.SelectedIndex = userGodina - 2010
            Else
                cboGodinaOd.SelectedIndex = userGodina - 2010 - 1
            End If
        Else
            cboGodinaOd.SelectedIndex = userGodina - 2010
        End If

    End Sub

    ''' <summary>
    ''' Defaults to the previous month: January selects index 11 (December), and otherwise index
    ''' Month − 2, so in May (5) index 3 is chosen, which is April.
    ''' </summary>
    Private Sub PopulateCboMjeseci()
        cboMjesec.Properties.Items.Clear()
        For Each mjesec As String In nizMjeseci
            cboMjesec.Properties.Items.Add(mjesec)
        Next
        If Month(Now) = 1 Then
            cboMjesec.SelectedIndex = 11
        Else
            cboMjesec.SelectedIndex = Month(Now) - 2
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
        Exit Sub
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Export_Local()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Export_Local(True)
    End Sub

    ''' <summary>
    ''' Produces both the CSV export (isPrint False) and the print preview (isPrint True) from one
    ''' pass over the service data; Grupa 1 means KUF and any other value KIF, and this choice
    ''' changes the field layout of every "2" line and of the totals line.
    ''' </summary>
    Private Sub Export_Local(Optional isPrint As Boolean = False)
        Dim pKnjiga As String = ""
        If Grupa.EditValue = 1 Then
            pKnjiga = "KUF"
        Else
            pKnjiga = "KIF"
        End If

        ' Year and month come from combo indexes, not from the item text, so the lists must stay
        ' in the order they were filled.
        Dim pMjesec As Integer = cboMjesec.SelectedIndex + 1
        Dim pGodina As Integer = cboGodinaOd.SelectedIndex + 2010

        Dim pDatOD As Date
        Dim pDatDO As Date
        Dim pCentrala As String = ""
        Dim pGradSlovo As String = ""
        ' The period runs from the 1st to the last day of the month, built as yyyy-MM-dd strings;
        ' for example, month 2 of 2024 is a leap year and gives 2024-02-29, while month 2 of 2023
        ' gives 2023-02-28.
        pDatOD = CDate(pGodina.ToString & "-" & pMjesec.ToString.PadLeft(2, "0"c) & "-01")
        Select Case pMjesec
            Case 4, 6, 9, 11
                pDatDO = CDate(pGodina.ToString & "-" & pMjesec.ToString.PadLeft(2, "0"c) & "-30")
            Case 2
                If Date.IsLeapYear(pGodina) Then
                    pDatDO = CDate(pGodina.ToString & "-" & pMjesec.ToString.PadLeft(2, "0"c) & "-29")
                Else
                    pDatDO = CDate(pGodina.ToString & "-" & pMjesec.ToString.PadLeft(2, "0"c) & "-28")
                End If
            Case Else
                pDatDO = CDate(pGodina.ToString & "-" & pMjesec.ToString.PadLeft(2, "0"c) & "-31")
        End Select

        Me.Text = "Web Service..."

        Dim ds As New DataSet("DS")
        Dim dtPrenos As New DataTable("DT")

        ' A new client is created for each export, signed in with the global auto-login
        ' credentials, and pointed at the CloudGK address that Get_BL_Service_URI returns.
        Dim ws As New CloudGK.CloudGKClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        ' The service reports logical errors through the ByRef strError; a non-empty value aborts
        ' the export in the same way as a thrown exception.
        Dim strError As String = String.Empty
        Try
            ds = ws.KUFKIF_Standard(gFirmaGUID, pKnjiga, pDatOD, pDatDO, "%", "%", 0, strError)
            If Not String.IsNullOrEmpty(strError) Then
                WarningMessage(strError)
                Me.Text = myTitle
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
            GlobalServiceMessage("classGKServisi-KufKif_Standard", ex.ToString)
            Me.Text = myTitle
            Exit Sub
        Finally
            ' A faulted WCF channel cannot be closed cleanly and Close would throw, so it is
            ' aborted instead; otherwise it is closed normally.
            If ws.State = CommunicationState.Faulted Then
                ws.Abort()
            Else
                ws.Close()
            End If
        End Try

        ' Only the first table is used; it is copied so the DataSet can be disposed while the rows
        ' stay available.
        dtPrenos = ds.Tables(0).Copy
        ds.Dispose()

        Dim pString As String = ""
        Dim prateciString As String = ""
        Dim pOpis As String = ""
        Dim jRow As Integer = 0


        Dim _stavke As New System.Text.StringBuilder()
        Dim _stavkePrintZBIRNO As New System.Text.StringBuilder()
        '===============================================================================

        Dim tip As Integer = Grupa.EditValue '1 KUF, 2 KIF
        Dim _datum As Date = deDatum.EditValue

        Dim _datumIspisa As Date = Now
        ' r counts every "2" line written, including the extra "A" lines for KIF TD 04 rows, and
        ' becomes the last field of the totals line.
        Dim r As Integer = 0
        Dim resetRBR As Boolean = chkResetRBR.Checked
        '============= TOTALI
        Dim ukOsnovica As Decimal = 0
        Dim ukPDV As Decimal = 0
        Dim ukPDVNepoduzeti As Decimal = 0
        Dim ukMoguciPDVPrepenzeti As Decimal = 0
        Dim ukUkupnoPrepenzeti As Decimal = 0
        Dim ukZahtjev As Decimal = 0
        Dim ukObjekatZap As Decimal = 0
        Dim ukObjekatRec As Decimal = 0
        Dim ukObjekatSta As Decimal = 0
        Dim ukPovrati As Decimal = 0
        Dim ukOsnovica8i17 As Decimal = 0
        Dim ukPDV8i17 As Decimal = 0
        Dim ukPDVNep8i17 As Decimal = 0
        Dim ukNabavkaDob As Decimal = 0
        Dim ukOsn22 As Decimal = 0
        Dim ukPDU22 As Decimal = 0
        Dim ukPDVNep22 As Decimal = 0

        REM Netortovane Vrsta Naloga
        Dim BezTortePrint As String = ""

        ' SubStation ends up as the K_ENTITET of the company's canton, found through its city and
        ' then its canton; if either lookup fails it stays 0, which puts KUF amounts in the first
        ' of the three entity columns.
        Dim SubStation As Integer = 0
        Dim MainStation As Integer = 0
        Dim GradID As Integer = 0
        Dim rTemp As DataRow

        GradID = GetFirma.GradID
        rTemp = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GradID)
        If Not rTemp Is Nothing Then
            MainStation = rTemp.Item("KANTON_ID")
            rTemp = classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(MainStation)
            If Not rTemp Is Nothing Then
                SubStation = rTemp.Item("K_ENTITET")
            End If
        End If


        '================= ZAGLAVLJE ================================
        Me.Text = "Zaglavlje..."
        ' Header line: "1;PIB;YYMM;tip;RBR;date;time". For example, March 2024, KUF, RBR "1" gives
        ' "1;<PIB>;2403;1;01;2024-03-15;14:05:09".
        pString = ""
        pString &= "1" & ";"
        pString &= NullToPrazno(GetFirma.PIB).Trim & ";"
        ' No separator is added after the two-digit year, because the month that follows completes
        ' the YYMM field.
        pString &= pGodina.ToString.Substring(2)
        pString &= pMjesec.ToString.PadLeft(2, "0"c) & ";"
        pString &= tip.ToString & ";"
        pString &= txtRBR.Text.PadLeft(2, "0"c) & ";"
        pString &= Year(_datum).ToString & "-" & Month(_datum).ToString.PadLeft(2, "0"c) & "-" & DateAndTime.Day(_datum).ToString.PadLeft(2, "0"c) & ";"
        pString &= Hour(_datumIspisa).ToString.PadLeft(2, "0"c) & ":" & Minute(_datumIspisa).ToString.PadLeft(2, "0"c) & ":" & Second(_datumIspisa).ToString.PadLeft(2, "0"c)
        pString &= vbCrLf

        Me.Text = "TD..."
        REM Prvo Popunjavamo Redove Koji se Trebaju da Poprave
        '=============================================================================================8
        jRow = 0
        ' First pass: assigns TD to every row before any line is written, because both the lines
        ' and the totals branch on TD.
        For jRow = 0 To dtPrenos.Rows.Count - 1
            pOpis = NullToPrazno(dtPrenos.Rows(jRow).Item("GKM_OPIS")).Trim
            If pOpis.Length > 1 Then
                pOpis = NullToPrazno(dtPrenos.Rows(jRow).Item("GKM_OPIS")).Trim.Substring(0, 2)
            Else
                pOpis = ""
            End If
            ' A description that starts with "01" to "09" sets TD directly and skips the book-code
            ' mapping; for example, an opening of "03 …" gives TD "03". Descriptions shorter than
            ' two characters always fall through to the mapping.
            Select Case pOpis
                Case "01", "02", "03", "04", "05", "06", "07", "08", "09"
                    dtPrenos.Rows(jRow).Item("TD") = pOpis
                    Continue For
            End Select

            ' KUF and KIF use different GKM_PDVKNJIGA codes; each set maps to "01"–"04", and any
            ' other code, including an empty one, becomes "05".
            If tip = 1 Then
                Dim _pdvKnj As Object = dtPrenos.Rows(jRow).Item("GKM_PDVKNJIGA")
                If _pdvKnj = 1972 Then
                    dtPrenos.Rows(jRow).Item("TD") = "01"
                ElseIf _pdvKnj = 1975 Then
                    dtPrenos.Rows(jRow).Item("TD") = "02"
                ElseIf _pdvKnj = 1974 Then
                    dtPrenos.Rows(jRow).Item("TD") = "03"
                ElseIf _pdvKnj = 1973 Then
                    dtPrenos.Rows(jRow).Item("TD") = "04"
                ElseIf _pdvKnj = 2012 Then
                    dtPrenos.Rows(jRow).Item("TD") = "01"
                Else
                    dtPrenos.Rows(jRow).Item("TD") = "05"
                End If
            Else
                Dim _pdvKnj As Object = dtPrenos.Rows(jRow).Item("GKM_PDVKNJIGA")

                If _pdvKnj = 1976 Then
                    dtPrenos.Rows(jRow).Item("TD") = "01"
                ElseIf _pdvKnj = 1979 Then
                    dtPrenos.Rows(jRow).Item("TD") = "02"
                ElseIf _pdvKnj = 1978 Then
                    dtPrenos.Rows(jRow).Item("TD") = "03"
                ElseIf _pdvKnj = 1977 Then
                    dtPrenos.Rows(jRow).Item("TD") = "04"
                ElseIf _pdvKnj = 1992 Then
                    dtPrenos.Rows(jRow).Item("TD") = "01"
                Else
                    dtPrenos.Rows(jRow).Item("TD") = "05"
                End If
            End If

        Next
        ' Commits the TD edits so the row state is unchanged before the second pass writes into
        ' F01 and F04.
        dtPrenos.AcceptChanges()

        Me.Text = "Stavke..."
        Dim BrojRedova As Integer = dtPrenos.Rows.Count

        ' Second pass: each row becomes one "2" line in _stavke, which is cleared at the start of
        ' each iteration and then appended to both _stavkePrintZBIRNO and BezTortePrint.
        For jRow = 0 To BrojRedova - 1
            _stavke.Clear()
            Dim rw6 As DataRow = dtPrenos.Rows(jRow)
            '-------
            Me.Text = "Stavke..." & jRow & "/" & BrojRedova & "..."
            '-------
            _stavke.Append("2;") ';"1" TIP REDA ? 0-SVI LI OBAVEZNO, 1 AKO FIRMA NIJE KORISTILA PDV,ILI PORESKI IS U 12/2017,2 NA EZ, "I tokom 2018 godine". Moj zakljucak da se ne navodi prva kolona "Dioba". Tip reda Ovo obuhvata sva predvidjena polja u 23, F01-F23.
            _stavke.Append(pGodina.ToString.Substring(2) & pMjesec.ToString.PadLeft(2, "0"c) & ";")
            ' With renumbering on, F01 is overwritten in the table with 1, 2, 3… in row order, so
            ' the "A" line below also uses the new number.
            If resetRBR Then
                dtPrenos.Rows(jRow)("F01") = (jRow + 1).ToString
            End If
            _stavke.Append(dtPrenos.Rows(jRow)("F01").ToString & ";")
            _stavke.Append(dtPrenos.Rows(jRow)("TD") & ";")
            ' Semicolons in the document number become commas so they cannot split the field; the
            ' result is then cut to 100 characters.
            Dim dok As String = dtPrenos.Rows(jRow)("GKM_DOK")
            dok = dok.Replace(";", ",")
            _stavke.Append(EKK_MMAX(dok, 100) & ";")
            _stavke.Append(DatumEKK(dtPrenos.Rows(jRow)("F03")) & ";")
            If tip = 1 Then
                ' Only KUF lines carry the booking date as an extra field, so KUF lines have one
                ' field fewer after the amounts than KIF lines; the print parsers' indexes differ
                ' for that reason.
                _stavke.Append(DatumEKK(dtPrenos.Rows(jRow)("GKM_DATNALOG")) & ";")
            End If
            ' The partner name is cut to 100 characters in the table itself, so the same shortened
            ' value appears in the line and in any PIB/JIB warning.
            Dim strPartner As String = NullToPrazno(dtPrenos.Rows(jRow)("F04"))
            If strPartner.Length > 100 Then
                dtPrenos.Rows(jRow)("F04") = dtPrenos.Rows(jRow)("F04").ToString.Substring(0, 100)
            End If
            _stavke.Append(Sigurica(NullToPrazno(dtPrenos.Rows(jRow)("F04")).Trim) & ";")
            '============ MJESTO
            _stavke.Append(EKK_MMAX(dtPrenos.Rows(jRow)("G_GRADIME") & " " & Sigurica(NullToPrazno(dtPrenos.Rows(jRow)("P_ULICA"))).Trim, 100) & ";")
            pGradSlovo = ""


            ' pGradSlovo is reset before each call and receives any error text through ByRef; a
            ' non-empty result adds a line naming the bad PIB and the partner to pCentrala.
            _stavke.Append(EKK_PIB(NullToPrazno(dtPrenos.Rows(jRow)("P_PIB_LK")), dtPrenos.Rows(jRow)("TD"), Convert.ToInt32(NullToNula(dtPrenos.Rows(jRow)("P_USISTEMUPDV"))), dtPrenos.Rows(jRow)("DRZAVA_ID"), GetFirma.DrzavaID, dtPrenos.Rows(jRow)("P_TIP"), pGradSlovo) & ";")
            If pGradSlovo <> "" Then
                pCentrala = pCentrala & pGradSlovo & " " & NullToPrazno(dtPrenos.Rows(jRow)("P_PIB_LK")) & " za Partnera " & dtPrenos.Rows(jRow)("F04") & vbCrLf
            End If

            pGradSlovo = ""
            _stavke.Append(EKK_JIB(NullToPrazno(dtPrenos.Rows(jRow)("P_JIB")).Trim, dtPrenos.Rows(jRow)("TD"), Convert.ToInt32(NullToNula(dtPrenos.Rows(jRow)("P_USISTEMUPDV"))), dtPrenos.Rows(jRow)("DRZAVA_ID"), GetFirma.DrzavaID, dtPrenos.Rows(jRow)("P_TIP"), pGradSlovo) & ";")
            If pGradSlovo <> "" Then
                pCentrala = pCentrala & pGradSlovo & " " & NullToPrazno(dtPrenos.Rows(jRow)("P_JIB")) & " za Partnera " & dtPrenos.Rows(jRow)("F04") & vbCrLf
            End If
            ' KUF amounts: F06–F11, then F11 repeated in exactly one of three columns chosen by
            ' SubStation (0 first, 1 second, 2 third); any other value leaves all three at zero.
            If tip = 1 Then
                '-------------------- UKUPNO PDV TRGOVINA
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F06")) & ";")
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F07")) & ";")
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F08")) & ";")
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F09")) & ";")
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F10")) & ";")
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")) & ";")
                ' A SubStation of 0 also covers a company whose city or canton could not be found.
                Select Case SubStation
                    Case 0
                        _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")) & ";")
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(0))
                    Case 1
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")) & ";")
                        _stavke.Append(NumberEKK(0))
                    Case 2
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")))
                    Case Else
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(0) & ";")
                        _stavke.Append(NumberEKK(0))
                End Select

                ' KUF totals follow the same column choice as the line, so the three entity totals
                ' together equal ukZahtjev whenever SubStation is 0, 1 or 2.
                ukOsnovica += dtPrenos.Rows(jRow)("F06")
                If dtPrenos.Rows(jRow)("TD") = "04" Then
                    ukPDV += dtPrenos.Rows(jRow)("F07")
                Else
                    ukPDV += dtPrenos.Rows(jRow)("F07")
                End If
                ukPDVNepoduzeti += dtPrenos.Rows(jRow)("F08")
                ukMoguciPDVPrepenzeti += dtPrenos.Rows(jRow)("F09")
                ukUkupnoPrepenzeti += dtPrenos.Rows(jRow)("F10")
                ukZahtjev += dtPrenos.Rows(jRow)("F11")
                Select Case SubStation
                    Case 0
                        ukObjekatZap += dtPrenos.Rows(jRow)("F11")
                    Case 1
                        ukObjekatRec += dtPrenos.Rows(jRow)("F11")
                    Case 2
                        ukObjekatSta += dtPrenos.Rows(jRow)("F11")
                    Case Else
                        ukObjekatZap += 0
                End Select

            Else

                ' KIF amounts: F06, F07, the procurement value (GKM_DUGUJE only for TD 04,
                ' otherwise 0), F09, then F10_PR–F13_PR, which are written as zeros for TD 04.
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F06")) & ";") ' Dopremni
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F07")) & ";") ' Od toga PDV 
                If dtPrenos.Rows(jRow)("TD") = "04" Then
                    _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("GKM_DUGUJE")) & ";")  ''NabDob
                Else
                    _stavke.Append(NumberEKK(0) & ";")  ''NabDob
                End If
                prateciString &= NumberEKK(dtPrenos.Rows(jRow)("F09")) & ";"
                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F09")) & ";")
                If dtPrenos.Rows(jRow)("TD") = "04" Then 'F10 DO F13
                    _stavke.Append(NumberEKK(0) & ";") ' F10
                    _stavke.Append(NumberEKK(0) & ";") ' F11
                    _stavke.Append(NumberEKK(0) & ";")
                    _stavke.Append(NumberEKK(0) & ";")
                Else
                    _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F10_PR")) & ";") ' F10
                    _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11_PR")) & ";") ' F11
                    _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F12_PR")) & ";") ' F12
                    _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F13_PR")) & ";") ' F13
                End If

                ' F14–F16 are filled only for partners outside the VAT system or rows with
                ' GKM_PDVKNJIGA 1979; F11 then goes into the column chosen by the K_ENTITET of the
                ' row's own city (GKM_GRADID), not the company's city. If that city is not found,
                ' all three columns are zero.
                If NullToNula(dtPrenos.Rows(jRow)("P_USISTEMUPDV")) = 0 OrElse dtPrenos.Rows(jRow)("GKM_PDVKNJIGA") = 1979 Then
                    rTemp = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(dtPrenos.Rows(jRow)("GKM_GRADID"))
                    If Not rTemp Is Nothing Then
                        Dim ent = rTemp.Item("K_ENTITET")
                        Select Case ent
                            Case 0
                                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")) & ";") 'F14
                                _stavke.Append(NumberEKK(0) & ";") 'F15
                                _stavke.Append(NumberEKK(0)) 'F16
                                ukObjekatZap += dtPrenos.Rows(jRow)("F11")
                            Case 1
                                _stavke.Append(NumberEKK(0) & ";") 'F14
                                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")) & ";") 'F15
                                _stavke.Append(NumberEKK(0)) 'F16
                                ukObjekatRec += dtPrenos.Rows(jRow)("F11")
                            Case 2
                                _stavke.Append(NumberEKK(0) & ";")
                                _stavke.Append(NumberEKK(0) & ";")
                                _stavke.Append(NumberEKK(dtPrenos.Rows(jRow)("F11")))
                                ukObjekatSta += dtPrenos.Rows(jRow)("F11")
                            Case Else
                                _stavke.Append(NumberEKK(0) & ";") 'F14
                                _stavke.Append(NumberEKK(0) & ";") 'F15
                                _stavke.Append(NumberEKK(0)) 'F16
                        End Select
                    Else
                        _stavke.Append(NumberEKK(0) & ";") 'F14
                        _stavke.Append(NumberEKK(0) & ";") 'F15
                        _stavke.Append(NumberEKK(0)) 'F16
                    End If
                Else
                    _stavke.Append(NumberEKK(0) & ";") 'F14
                    _stavke.Append(NumberEKK(0) & ";") 'F15
                    _stavke.Append(NumberEKK(0)) 'F16
                End If

                ' KIF totals: rows with TD 04 add nothing to the four _PR totals, and every other
                ' TD adds F10_PR to F13_PR; only TD 04 rows add GKM_DUGUJE to ukNabavkaDob.
                ukOsn22 += dtPrenos.Rows(jRow)("F06")
                ukPDU22 += dtPrenos.Rows(jRow)("F07")
                If dtPrenos.Rows(jRow)("TD") = "04" Then
                    ukNabavkaDob += dtPrenos.Rows(jRow)("GKM_DUGUJE")
                End If
                ukPDVNep22 += dtPrenos.Rows(jRow)("F09")

                If dtPrenos.Rows(jRow)("TD") = "05" Then
                    ukPovrati += dtPrenos.Rows(jRow)("F10_PR")
                    ukOsnovica8i17 += dtPrenos.Rows(jRow)("F11_PR")
                    ukPDV8i17 += dtPrenos.Rows(jRow)("F12_PR")
                    ukPDVNep8i17 += dtPrenos.Rows(jRow)("F13_PR")
                ElseIf dtPrenos.Rows(jRow)("TD") <> "04" Then
                    ukPovrati += dtPrenos.Rows(jRow)("F10_PR")
                    ukOsnovica8i17 += dtPrenos.Rows(jRow)("F11_PR")
                    ukPDV8i17 += dtPrenos.Rows(jRow)("F12_PR")
                    ukPDVNep8i17 += dtPrenos.Rows(jRow)("F13_PR")
                End If
            End If

            ' The print copy gets three extra fields after the amounts (GKM_VN, GKM_NALOG,
            ' GKM_DATNALOG), which the print path uses for grouping; the export copy below does
            ' not contain them.
            BezTortePrint = BezTortePrint & _stavke.ToString & ";" & dtPrenos.Rows(jRow)("GKM_VN") & ";" & dtPrenos.Rows(jRow)("GKM_NALOG") & ";" & dtPrenos.Rows(jRow)("GKM_DATNALOG") & Chr(13) & Chr(10)

            ' CRLF is added only after the print copy is taken, so each export line ends with CRLF
            ' while the print copy adds its own CR LF.
            _stavke.Append(vbCrLf)
            _stavkePrintZBIRNO.Append(_stavke.ToString)
            r += 1

            '============= IMPORT / EXPORT
            If tip = 2 AndAlso dtPrenos.Rows(jRow)("TD") = "04" AndAlso NullToPrazno(dtPrenos.Rows(jRow)("GKM_GALRANIA2")).Trim <> "" Then
                prateciString = ""
                prateciString &= "2;"  ';"1" TIP REDA ? 0-SVI LI OBAVEZNO, 1 AKO FIRMA NIJE KORISTILA PDV,ILI PORESKI IS U 12/2017,2 NA EZ, "I tokom 2018 godine". Moj zakljucak da se ne navodi prva kolona "Dioba". Tip reda Ovo obuhvata sva predvidjena polja u 23, F01-F23.
                prateciString &= pGodina.ToString.Substring(2) & pMjesec.ToString.PadLeft(2, "0"c) & ";"
                prateciString &= dtPrenos.Rows(jRow)("F01").ToString & "A;"
                prateciString &= dtPrenos.Rows(jRow)("TD") & ";"
                If NullToPrazno(dtPrenos.Rows(jRow)("GKM_GALRANIA2")) = "" Then
                    prateciString &= ";"
                Else
                    prateciString &= EKK_MMAX(dtPrenos.Rows(jRow)("GKM_GALRANIA2"), 100) & ";"
                End If
                If NullToPrazno(dtPrenos.Rows(jRow)("GKM_OPOMENA2")) = "" Then
                    prateciString &= ";"
                Else
                    prateciString &= DatumEKK(dtPrenos.Rows(jRow)("GKM_OPOMENA2")) & ";"
                End If
                prateciString &= Sigurica("IZVOZ JCI") & ";"
                prateciString &= ";" 'DoGodina
                prateciString &= "000000000000;" 'PIB Stranog 
                prateciString &= "0000000000000;" 'JIB Stranog
                prateciString &= NumberEKK(0) & ";" 'Objekat Zapad
                prateciString &= NumberEKK(0) & ";" 'Objekat Republika
                prateciString &= NumberEKK(dtPrenos.Rows(jRow)("F08") - dtPrenos.Rows(jRow)("GKM_DUGUJE")) & ";" 'Objekat Stranstvo
                prateciString &= NumberEKK(0) & ";" 'Obaveze Ukupno 
                prateciString &= NumberEKK(0) & ";" 'Povrat
                prateciString &= NumberEKK(0) & ";" 'Osnovica Kasasnija 
                prateciString &= NumberEKK(0) & ";" 'PDV Kasasniji
                prateciString &= NumberEKK(0) & ";" 'PDV Nepoduzeti Kasasnije
                prateciString &= NumberEKK(0) & ";" 'Koeficijenat Prethodni PDV
                prateciString &= NumberEKK(0) & ";"
                prateciString &= NumberEKK(0)

                ukNabavkaDob += (dtPrenos.Rows(jRow)("F08") - dtPrenos.Rows(jRow)("GKM_DUGUJE"))
                BezTortePrint = BezTortePrint & prateciString & ";" & dtPrenos.Rows(jRow)("GKM_VN") & ";" & dtPrenos.Rows(jRow)("GKM_NALOG") & ";" & dtPrenos.Rows(jRow)("GKM_DATNALOG") & Chr(13) & Chr(10)
                _stavkePrintZBIRNO.Append(prateciString)
                _stavkePrintZBIRNO.Append(vbCrLf)
                ' The extra line counts as its own item in the totals line.
                r += 1
            End If
            '==================================================================================================

        Next


        ' The print marks these rows itself; the export file does not show them, so they are listed here.
        If pCentrala <> "" AndAlso Not isPrint Then
            WarningMessage(pCentrala)
        End If
        Me.Text = "Prateci..."
        ' Totals line: "3;" then the book's totals in the same column order as its "2" lines, and
        ' the item count r last, with no trailing CRLF.
        If tip = 1 Then
            prateciString = ""
            prateciString &= "3;"
            prateciString &= NumberEKK(ukOsnovica) & ";"
            prateciString &= NumberEKK(ukPDV) & ";"
            prateciString &= NumberEKK(ukPDVNepoduzeti) & ";"
            prateciString &= NumberEKK(ukMoguciPDVPrepenzeti) & ";"
            prateciString &= NumberEKK(ukUkupnoPrepenzeti) & ";"
            prateciString &= NumberEKK(ukZahtjev) & ";"
            prateciString &= NumberEKK(ukObjekatZap) & ";"
            prateciString &= NumberEKK(ukObjekatRec) & ";"
            prateciString &= NumberEKK(ukObjekatSta) & ";"
            prateciString &= r.ToString()
        Else
            prateciString = ""
            prateciString &= "3;"
            prateciString &= NumberEKK(ukOsn22) & ";"
            prateciString &= NumberEKK(ukPDU22) & ";"
            prateciString &= NumberEKK(ukNabavkaDob) & ";"
            prateciString &= NumberEKK(ukPDVNep22) & ";"
            prateciString &= NumberEKK(ukPovrati) & ";"
            prateciString &= NumberEKK(ukOsnovica8i17) & ";"
            prateciString &= NumberEKK(ukPDV8i17) & ";"
            prateciString &= NumberEKK(ukPDVNep8i17) & ";"
            prateciString &= NumberEKK(ukObjekatZap) & ";"
            prateciString &= NumberEKK(ukObjekatRec) & ";"
            prateciString &= NumberEKK(ukObjekatSta) & ";"

            prateciString &= r.ToString()

        End If

        ' Final file content: header, all item lines, then the totals line.
        pString &= _stavkePrintZBIRNO.ToString & prateciString
        dtPrenos.Dispose()

        '================================================================== OSTALA STAMPA
        Me.Text = "Datoteka.."
        Dim ElFile As String = ""
        ' The proposed file name is PIB_YYMM_Grupa_RBR, and RBR is used here without the zero
        ' padding applied in the header.
        If Not isPrint Then
            ElFile &= GetFirma.PIB.Trim & "_"
            ElFile &= (cboGodinaOd.SelectedIndex + 2010).ToString.Substring(2)
            ElFile &= (cboMjesec.SelectedIndex + 1).ToString.PadLeft(2, "0"c) & "_"
            ElFile &= Grupa.EditValue & "_"
            ElFile &= txtRBR.Text

            SFD.FileName = ElFile
            SFD.FilterIndex = 0
            SFD.DefaultExt = "csv"
            SFD.Filter = "CSV Files (*.csv)|*.csv"
            ' File.WriteAllText overwrites any existing file and writes UTF-8 without a byte-order
            ' mark; write errors are only shown in a message box.
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    File.WriteAllText(SFD.FileName, pString)
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            End If
        Else
            ' tipprint True means KUF (Grupa 1) and selects the eKUFReport layout; any other value
            ' uses eKIFReport.
            Dim tipprint = False
            If Grupa.EditValue = 1S Then
                tipprint = True
            Else
                tipprint = False
            End If

            If Not tipprint Then
                dtPrenos = New DataTable
                dtPrenos.Columns.Add("A", GetType(String))
                dtPrenos.Columns.Add("B", GetType(String))
                dtPrenos.Columns.Add("C", GetType(String))
                dtPrenos.Columns.Add("D", GetType(String))
                dtPrenos.Columns.Add("E", GetType(String))
                dtPrenos.Columns.Add("F", GetType(String))
                dtPrenos.Columns.Add("G", GetType(String))
                dtPrenos.Columns.Add("H", GetType(String))
                dtPrenos.Columns.Add("I", GetType(String))
                dtPrenos.Columns.Add("J", GetType(Decimal))
                dtPrenos.Columns.Add("K", GetType(Decimal))
                dtPrenos.Columns.Add("L", GetType(Decimal))
                dtPrenos.Columns.Add("M", GetType(Decimal))
                dtPrenos.Columns.Add("N", GetType(Decimal))
                dtPrenos.Columns.Add("O", GetType(Decimal))
                dtPrenos.Columns.Add("P", GetType(Decimal))
                dtPrenos.Columns.Add("Q", GetType(Decimal))
                dtPrenos.Columns.Add("R", GetType(Decimal))
                dtPrenos.Columns.Add("S", GetType(Decimal))
                dtPrenos.Columns.Add("T", GetType(Decimal))
                dtPrenos.Columns.Add("GRUPA", GetType(String))
                dtPrenos.AcceptChanges()

                pGodina = cboGodinaOd.SelectedIndex + 2010
                pMjesec = cboMjesec.SelectedIndex + 1

                ' The text is split on CR only; Trim then removes the LF left at the start of each
                ' piece, and only lines starting with "2" are kept, which covers both normal lines
                ' and "A" lines.
                For Each item As String In BezTortePrint.Split(Chr(13))
                    item = NullToPrazno(item).Trim
                    If item.StartsWith("2") Then
                        Dim Array() As String = item.Split(";")
                        Dim RowStavka As DataRow = dtPrenos.NewRow
                        RowStavka("A") = Array(1).ToString
                        RowStavka("B") = Array(2).ToString
                        RowStavka("C") = Array(3).ToString
                        RowStavka("D") = Array(4).ToString
                        RowStavka("E") = Array(5).ToString
                        RowStavka("F") = Array(6).ToString
                        RowStavka("G") = Array(7).ToString
                        RowStavka("H") = Array(8).ToString
                        RowStavka("I") = Array(9).ToString
                        ' Amounts are written with a dot decimal; it is swapped for a comma before
                        ' being stored in a Decimal column, so the conversion relies on a culture
                        ' that uses a comma as the decimal separator.
                        RowStavka("J") = Array(10).ToString.Replace(".", ",")
                        RowStavka("K") = Array(11).ToString.Replace(".", ",")
                        RowStavka("L") = Array(12).ToString.Replace(".", ",")
                        RowStavka("M") = Array(13).ToString.Replace(".", ",")
                        RowStavka("N") = Array(14).ToString.Replace(".", ",")
                        RowStavka("O") = Array(15).ToString.Replace(".", ",")
                        RowStavka("P") = Array(16).ToString.Replace(".", ",")
                        RowStavka("Q") = Array(17).ToString.Replace(".", ",")
                        RowStavka("R") = Array(18).ToString.Replace(".", ",")
                        RowStavka("S") = Array(19).ToString.Replace(".", ",")
                        RowStavka("T") = Array(20).ToString.Replace(".", ",")


                        ' PrintPodZbir picks the grouping: 1 gives no group, 2 groups by "VN -
                        ' order date" from the three extra fields (indexes 21–23 for KIF), and 3
                        ' groups by TD (column C).
                        Select Case PrintPodZbir.EditValue
                            Case 1
                                RowStavka("GRUPA") = ""
                            Case 2
                                RowStavka("GRUPA") = Array(21).ToString & " - " & Array(22).ToString & " " & Array(23).ToString
                            Case 3
                                RowStavka("GRUPA") = RowStavka("C")
                        End Select
                        dtPrenos.Rows.Add(RowStavka)

                    End If

                Next
                dtPrenos.AcceptChanges()


                ' A non-empty txtTD keeps only rows whose TD equals it exactly; looping backwards
                ' keeps RemoveAt from shifting rows not yet checked.
                If txtTD.Text <> "" Then
                    For jRow = dtPrenos.Rows.Count - 1 To 0 Step -1
                        If dtPrenos.Rows(jRow)("C") <> txtTD.Text Then
                            dtPrenos.Rows.RemoveAt(jRow)
                        End If
                    Next
                    dtPrenos.AcceptChanges()
                End If

            Else
                dtPrenos = New DataTable
                dtPrenos.Columns.Add("A", GetType(String))
                dtPrenos.Columns.Add("B", GetType(String))
                dtPrenos.Columns.Add("C", GetType(String))
                dtPrenos.Columns.Add("D", GetType(String))
                dtPrenos.Columns.Add("E", GetType(String))
                dtPrenos.Columns.Add("F", GetType(String))
                dtPrenos.Columns.Add("G", GetType(String))
                dtPrenos.Columns.Add("H", GetType(String))
                dtPrenos.Columns.Add("I", GetType(String))
                dtPrenos.Columns.Add("J", GetType(String))
                dtPrenos.Columns.Add("K", GetType(Decimal))
                dtPrenos.Columns.Add("L", GetType(Decimal))
                dtPrenos.Columns.Add("M", GetType(Decimal))
                dtPrenos.Columns.Add("N", GetType(Decimal))
                dtPrenos.Columns.Add("O", GetType(Decimal))
                dtPrenos.Columns.Add("P", GetType(Decimal))
                dtPrenos.Columns.Add("Q", GetType(Decimal))
                dtPrenos.Columns.Add("R", GetType(Decimal))
                dtPrenos.Columns.Add("S", GetType(Decimal))
                dtPrenos.Columns.Add("GRUPA", GetType(String))
                dtPrenos.AcceptChanges()
                pGodina = cboGodinaOd.SelectedIndex + 2010
                pMjesec = cboMjesec.SelectedIndex + 1

                ' KUF table: J stays text because index 10 is the JIB in KUF lines, and the
                ' grouping fields sit at indexes 20–22, one lower than for KIF.
                For Each item As String In BezTortePrint.Split(Chr(13))
                    item = NullToPrazno(item).Trim
                    If item.StartsWith("2") Then
                        Dim Array() As String = item.Split(";")
                        Dim RowStavka As DataRow = dtPrenos.NewRow
                        RowStavka("A") = Array(1).ToString
                        RowStavka("B") = Array(2).ToString
                        RowStavka("C") = Array(3).ToString
                        RowStavka("D") = Array(4).ToString
                        RowStavka("E") = Array(5).ToString
                        RowStavka("F") = Array(6).ToString
                        RowStavka("G") = Array(7).ToString
                        RowStavka("H") = Array(8).ToString
                        RowStavka("I") = Array(9).ToString
                        RowStavka("J") = Array(10).ToString
                        RowStavka("K") = Array(11).ToString.Replace(".", ",")
                        RowStavka("L") = Array(12).ToString.Replace(".", ",")
                        RowStavka("M") = Array(13).ToString.Replace(".", ",")
                        RowStavka("N") = Array(14).ToString.Replace(".", ",")
                        RowStavka("O") = Array(15).ToString.Replace(".", ",")
                        RowStavka("P") = Array(16).ToString.Replace(".", ",")
                        RowStavka("Q") = Array(17).ToString.Replace(".", ",")
                        RowStavka("R") = Array(18).ToString.Replace(".", ",")
                        RowStavka("S") = Array(19).ToString.Replace(".", ",")


                        Select Case PrintPodZbir.EditValue
                            Case 1
                                RowStavka("GRUPA") = ""
                            Case 2
                                RowStavka("GRUPA") = Array(20).ToString & " - " & Array(21).ToString & " " & Array(22).ToString
                            Case 3
                                RowStavka("GRUPA") = RowStavka("C")
                        End Select
                        dtPrenos.Rows.Add(RowStavka)

                    End If

                Next
                dtPrenos.AcceptChanges()

                If txtTD.Text <> "" Then
                    For jRow = dtPrenos.Rows.Count - 1 To 0 Step -1
                        If dtPrenos.Rows(jRow)("C") <> txtTD.Text Then
                            dtPrenos.Rows.RemoveAt(jRow)
                        End If
                    Next
                    dtPrenos.AcceptChanges()
                End If
            End If

            ' Both previews open without a modal wait and are brought to the front; the table is
            ' disposed right after the preview is shown.
            If Not tipprint Then



                Dim report = New eKIFReport(dtPrenos, PrintPodZbir.EditValue)
                '=======================================================================
                Dim printTool = New ReportPrintTool(report, False)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()
                dtPrenos.Dispose()
            Else
                Dim report = New eKUFReport(dtPrenos, PrintPodZbir.EditValue)
                '=======================================================================
                Dim printTool = New ReportPrintTool(report, False)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()
                dtPrenos.Dispose()
            End If
        End If

        Me.Text = myTitle
    End Sub

    ''' <summary>
    ''' Trims the text and replaces semicolons, CR and LF with spaces, so a value can neither add a
    ''' field nor break a line; for example, "A;B" becomes "A B".
    ''' </summary>
    Private Function Sigurica(ByVal ulaz As String) As String
        Sigurica = NullToPrazno(ulaz).Trim.Replace(";", " ").Replace(Chr(13), " ").Replace(Chr(10), " ").Replace(Chr(13) & Chr(10), " ")
    End Function

    ''' <summary>
    ''' Trims the text, then cuts it to at most Duzina characters; shorter input is returned
    ''' unchanged.
    ''' </summary>
    Private Function EKK_MMAX(Ulaz As String, Duzina As Integer) As String
        EKK_MMAX = NullToPrazno(Ulaz).Trim
        If EKK_MMAX.Length > Duzina Then
            EKK_MMAX = EKK_MMAX.Substring(0, Duzina)
        End If
    End Function

    ''' <summary>
    ''' Cuts the text to MaxDuzina characters, converts it to upper case and replaces Č, Ć, Š, Đ and
    ''' Ž with C, C, S, D and Z; because upper-casing comes first, lower-case letters are replaced
    ''' as well, for example "žaba" becomes "ZABA". Nothing input becomes an empty string.
    ''' </summary>
    Private Function TextEKK(ByVal Ulaz As String, ByVal MaxDuzina As Integer) As String
        TextEKK = ""
        If Ulaz Is Nothing Then Ulaz = ""
        Dim ret As String = ""
        ret = TextEKK.Trim
        If Ulaz.Length = MaxDuzina Then
            ret = Ulaz
        ElseIf Ulaz.Length > MaxDuzina Then
            ret = Ulaz.Substring(0, MaxDuzina)
        Else
            ret = Ulaz
        End If
        ret = ret.ToUpper
        ret = ret.Replace("Č", "C")
        ret = ret.Replace("Ć", "C")
        ret = ret.Replace("Š", "S")
        ret = ret.Replace("Đ", "D")
        ret = ret.Replace("Ž", "Z")

        TextEKK = ret
    End Function

    ''' <summary>
    ''' Returns the date as yyyy-MM-dd, with month and day zero-padded, or an empty string when
    ''' NullToPrazno yields empty for the value.
    ''' </summary>
    Private Function DatumEKK(Ulaz As Date) As String
        DatumEKK = ""

        If NullToPrazno(Ulaz) = "" Then
            DatumEKK = ""
        Else
            Dim mm As String = Month(Ulaz).ToString.PadLeft(2, "0"c)
            Dim yy As String = Year(Ulaz).ToString
            Dim dd As String = DateAndTime.Day(Ulaz).ToString.PadLeft(2, "0"c)
            DatumEKK = yy & "-" & mm & "-" & dd
        End If

    End Function

    ''' <summary>
    ''' Formats with two decimals, then removes dots, turns commas into dots and drops spaces; with
    ''' comma-decimal and dot-grouping, 1234.5 gives "1.234,50", which becomes "1234.50". The output
    ''' is a plain dot-decimal number only under such a culture, or one that groups with spaces.
    ''' </summary>
    Friend Function NumberEKK(ByVal Ulaz As Decimal) As String
        NumberEKK = FormatNumber(Ulaz, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault).Replace(".", "").Replace(",", ".").Replace(" ", "")
    End Function

    ''' <summary>
    ''' Returns the PIB field for one line and sets Err when it is malformed; the input is first cut
    ''' to 12 characters.
    ''' </summary>
    Private Function EKK_PIB(ByVal PDVBroj As String, ByVal TD As String, ByVal USistemuPDV As Integer, ByVal _DrzavaPartnera As Integer, ByVal _DrzavaMojaFirma As Integer, ByVal _tipPartnera As String, ByRef Err As String) As String
        EKK_PIB = NullToPrazno(PDVBroj).Trim
        If EKK_PIB.Length > 12 Then
            EKK_PIB = EKK_PIB.Substring(0, 12)
        End If

        ' TD 04 to a foreign partner always gives twelve zeros, and to a domestic partner outside
        ' VAT gives empty. For other TDs, the PIB is kept only for a domestic partner inside VAT.
        If TD = "04" Then
            If _DrzavaPartnera = _DrzavaMojaFirma Then
                If USistemuPDV = 0 Then
                    EKK_PIB = ""
                End If
            Else
                EKK_PIB = "000000000000"
            End If
        Else
            If USistemuPDV = 0 Then
                EKK_PIB = ""
            Else
                If _DrzavaMojaFirma <> _DrzavaPartnera Then
                    EKK_PIB = ""
                End If
            End If
        End If

        ' A non-empty PIB must be exactly 12 characters; otherwise the field gets a visible error
        ' marker with the bad value in brackets (for example "[12345]"), and Err tells the caller
        ' to report it.
        Err = ""
        If EKK_PIB <> "" Then
            If EKK_PIB.Length <> 12 Then
                EKK_PIB = "     XXXXXXXX ERROR PIB XXXXXXXX [" & EKK_PIB & "]"
                Err = "Neispravan PIB"
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns the JIB field for one line and sets Err when it is malformed; the input is first cut
    ''' to 13 characters.
    ''' </summary>
    Private Function EKK_JIB(ByVal JIBBroj As String, ByVal TD As String, ByVal USistemuPDV As Integer, ByVal _DrzavaPartnera As Integer, ByVal _DrzavaMojaFirma As Integer, ByVal _tipPartnera As String, ByRef Err As String) As String
        EKK_JIB = NullToPrazno(JIBBroj).Trim
        If EKK_JIB.Length > 13 Then
            EKK_JIB = EKK_JIB.Substring(0, 13)
        End If

        ' TD 04 keeps the JIB for a domestic partner and gives thirteen zeros for a foreign one.
        If TD = "04" Then
            If _DrzavaPartnera <> _DrzavaMojaFirma Then
                EKK_JIB = "0000000000000"
            End If
        Else
            ' For other TDs, a domestic partner keeps the JIB when it is in VAT (USistemuPDV = 1)
            ' or its type is exactly "254", and loses it otherwise; a type such as " 254" passes
            ' the trimmed test but fails the untrimmed one, so it is cleared. Foreign partners
            ' always get an empty JIB.
            If _DrzavaMojaFirma = _DrzavaPartnera Then
                If _tipPartnera.Trim = "254" OrElse USistemuPDV <> 1 Then
                    If _tipPartnera <> "254" Then EKK_JIB = ""
                End If
            Else
                EKK_JIB = ""
                'Kad je strana 
            End If
        End If

        ' A non-empty JIB must be exactly 13 characters, checked the same way as the PIB with its
        ' own marker and message.
        Err = ""
        If EKK_JIB <> "" Then
            If EKK_JIB.Length <> 13 Then
                EKK_JIB = "     XXXXXXXX ERROR JIB XXXXXXXX [" & EKK_JIB & "]"
                Err = "Neispravan JIB"
            End If
        End If
    End Function

 
End Class
