' Builds a printed contributions specification for one firm and period. The constructor calls the
' SolreRel web service with the stored login, copies the first returned table into PlateDataSet1,
' and then calls FiksniResursi. FiksniResursi fills the header labels with firm details, localized
' texts, and the tax number, month, year and last day split one character per box. When the
' language setting is "hrvatski", word replacements then run on labels that FiksniResursi has
' already filled. Running the replacements before FiksniResursi would let it overwrite them.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports LineWin.modMain

Partial Public Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Designer-created labels and lines. The constructor's Croatian replacements use several of
    ''' them directly.
    ''' </summary>
    Friend WithEvents lblDIO2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIORText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOFText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel93 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel100 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel98 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel99 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel96 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel97 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel102 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOUkupnoText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupneObavezeText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel104 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNEZTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoDoprinosi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPorez As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzjavaDole As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel83 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' MJESEC is expected to carry an offset of 800, because FiksniResursi subtracts 800 to get the
    ''' calendar month.
    ''' </summary>
    Public Sub New(ByVal PLZID As Integer, ByVal MJESEC As Short, ByVal GODINA As Short)

        InitializeComponent()

        ' A new client is made for each report. It is closed after a successful call and aborted
        ' on any exception.
        Dim svc As New SolreRel.SolreRelClient

        ' autorizacija
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The address comes from Get_BL_Service_URI at runtime and replaces whatever endpoint
        ' address the client would otherwise use.
        svc.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim strError As String = String.Empty

        Try
            ' strError is checked after the call. A non-empty value only shows a warning, and
            ' loading the data still goes ahead.
            Dim myData As DataSet = svc.SpecifikacijaFBiH_Izvjestaj(gFirmaGUID, PLZID, GODINA, MJESEC, 0, strError)
            If Not String.IsNullOrEmpty(strError) Then WarningMessage(strError)
            svc.Close()

            ' Existing tables are cleared so the report binds only to the fetched table. Copy is
            ' needed because a DataTable can belong to only one DataSet, and this lets myData be
            ' disposed right away.
            PlateDataSet1.Tables.Clear()
            PlateDataSet1.Tables.Add(myData.Tables(0).Copy())
            myData.Dispose()
            FiksniResursi(MJESEC, GODINA)
        Catch ex As Exception

            ' Any exception lands here, including a missing Tables(0). In that case FiksniResursi
            ' never runs, and the header labels keep their designer texts.
            svc.Abort()
            GlobalServiceMessage("PLSpecifikacijaFBihReport", ex.ToString)

        End Try

        ' ToLower makes the language check case-insensitive. Replace itself is case-sensitive, so
        ' only exact lowercase words change.
        If gLanguage.ToLower = "hrvatski" Then
            lblPodNaslov.Text = lblPodNaslov.Text.Replace("zaposlenika", "uposlenika")
            lblPodNaslov.Text = lblPodNaslov.Text.Replace("lica", "osoba")
            lblBrojZaposlenih.Text = lblBrojZaposlenih.Text.Replace("zaposlenih", "uposlenih")
            lblIzuzeciTacka10.Text = lblIzuzeciTacka10.Text.Replace("tačka", "točka")

            lblDIO3.Text = lblDIO3.Text.Replace("isplatioca", "isplatitelja")
            lblPIORText.Text = lblPIORText.Text.Replace("penzijsko", "mirovinsko")
            lblPIOFText.Text = lblPIOFText.Text.Replace("penzijsko", "mirovinsko")
            XrLabel78.Text = XrLabel78.Text.Replace("penzijsko", "mirovinsko")
            lblPIOUkupnoText.Text = lblPIOUkupnoText.Text.Replace("penzijsko", "mirovinsko")
            lblDIO5.Text = lblDIO5.Text.Replace("isplatioca", "isplatitelja")
            lblUkupneObavezeText.Text = lblUkupneObavezeText.Text.Replace("obaveze", "obveze")
            lblIzjavaDole.Text = lblIzjavaDole.Text.Replace("tačni", "točni")
        End If
    End Sub

    ''' <summary>
    ''' Writes fixed header content. The month and year boxes are filled identically for "Od" and
    ''' "Do", so the report covers exactly one month.
    ''' </summary>
    Private Sub FiksniResursi(ByVal iMjesec As Short, ByVal iGodina As Short)


        lblFirma.Text = GetFirma.FirmaIme
        lblAdresa.Text = GetFirma.Adresa
        lblOpcina.Text = GetFirma.GradIme & " (" & GetFirma.SifOpcine & ")"
        lblVrstaDjelatnosti.Text = GetFirma.Statistika

        'ORGANIZACIJA
        lblDIO1.Text = LR(2514, -1)
        ' Section headings come from LR by numeric id. The same id feeds both lblPIOFText and
        ' lblPIORText.
        lblDIO2.Text = LR(2517, -1)
        lblDIO3.Text = LR(2519, -1)
        lblDIO4.Text = LR(2521, -1)
        lblDIO5.Text = LR(2524, -1)

        lblBrojZaposlenih.Text = LR(2515, -1)
        lblPodNaslov.Text = LR(2513, -1)

        '(Izuzeci iz tačke 10)
        lblIzuzeciTacka10.Text = LR(2516, -1)
        lblPIOFText.Text = LR(2518, -1)
        lblPIORText.Text = LR(2518, -1)

        lblPIOUkupnoText.Text = LR(2522, -1)
        lblUkupneObavezeText.Text = LR(2523, -1)
        lblIzjavaDole.Text = LR(2525, -1)

        ' -------------------------------------------------------------------------------------------
        ' Broj razdojeljen po stupcima
        Dim JIB As String = GetFirma.JIB

        ' The tax number is spread over 13 boxes only when it is exactly 13 characters long. Any
        ' other length leaves the boxes as designed.
        If JIB.Length = 13 Then
            lblJIB1.Text = JIB.Substring(0, 1)
            lblJIB2.Text = JIB.Substring(1, 1)
            lblJIB3.Text = JIB.Substring(2, 1)
            lblJIB4.Text = JIB.Substring(3, 1)
            lblJIB5.Text = JIB.Substring(4, 1)
            lblJIB6.Text = JIB.Substring(5, 1)
            lblJIB7.Text = JIB.Substring(6, 1)
            lblJIB8.Text = JIB.Substring(7, 1)
            lblJIB9.Text = JIB.Substring(8, 1)
            lblJIB10.Text = JIB.Substring(9, 1)
            lblJIB11.Text = JIB.Substring(10, 1)
            lblJIB12.Text = JIB.Substring(11, 1)
            lblJIB13.Text = JIB.Substring(12, 1)
        End If

        ' For example, iMjesec 803 gives "3", which is padded to "03" and shown as "0" and "3".
        Dim sMjesec As String = CStr(iMjesec - 800)
        If sMjesec.Length = 1 Then
            sMjesec = "0" + sMjesec
        End If

        lblMjesecDo1.Text = sMjesec.Substring(0, 1)
        lblMjesecOd1.Text = sMjesec.Substring(0, 1)
        lblMjesecDo2.Text = sMjesec.Substring(1, 1)
        lblMjesecOd2.Text = sMjesec.Substring(1, 1)

        ' This relies on the implicit Short-to-String conversion. A two-digit year such as 24
        ' becomes "2024", and the four boxes need four characters.
        Dim sGodina As String = iGodina

        If sGodina.Length = 2 Then
            sGodina = "20" + sGodina
        End If
        lblGodinaOd1.Text = sGodina.Substring(0, 1)
        lblGodinaOd2.Text = sGodina.Substring(1, 1)
        lblGodinaOd3.Text = sGodina.Substring(2, 1)
        lblGodinaOd4.Text = sGodina.Substring(3, 1)

        lblGodinaDo1.Text = sGodina.Substring(0, 1)
        lblGodinaDo2.Text = sGodina.Substring(1, 1)
        lblGodinaDo3.Text = sGodina.Substring(2, 1)
        lblGodinaDo4.Text = sGodina.Substring(3, 1)

        ' The unpadded year and the month without its offset are used here. For example, 2024 and
        ' 802 give 29 days, which is shown as "2" and "9".
        Dim DanDo As String = DateTime.DaysInMonth(iGodina, iMjesec - 800).ToString
        If DanDo.Length = 1 Then
            DanDo = "0" + DanDo
        End If

        ' Only the end day is filled here. A single-digit result would have been padded to two
        ' characters, because both boxes need a character.
        lblDanDo1.Text = DanDo.Substring(0, 1)
        lblDanDo2.Text = DanDo.Substring(1, 1)
    End Sub
End Class
