' Builds a monthly specification report for one payroll record. The constructor first fetches the
' report data from the SolreRel service, then fills the fixed header fields. The service returns a
' DataSet, and its first table is copied into PlateDataSet1. FiksniResursi runs only after that
' load succeeds. It writes company details, localized captions, the JIB, month, year and last day
' into single-character labels, one digit per label.
Partial Public Class PLSpecifikacijaFBiHRSReport
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Public"
    Public Sub New(ByVal PLZID As Integer, ByVal MJESEC As Int16, ByVal GODINA As Int16)
        MyBase.New()
        InitializeComponent()

        ' The client signs in with the auto-login credentials and calls the address that
        ' Get_BL_Service_URI resolves for SolreRel.
        Dim cp As New SolreRel.SolreRelClient
        cp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cp.ClientCredentials.UserName.Password = gAutoLoginPassword
        cp.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim sErrorMessage As String = String.Empty
        Try

            Dim ds As DataSet
            ' A non-empty error message from the service is shown as a warning, but it does not
            ' stop loading, so whatever dataset came back is still bound.
            ds = cp.SpecifikacijaFBiH_Izvjestaj(gFirmaGUID, PLZID, GODINA, MJESEC, 1, sErrorMessage)

            If Not String.IsNullOrEmpty(sErrorMessage) Then
                WarningMessage(sErrorMessage)
            End If

            PlateDataSet1.Tables.Clear()

            ' Copy is needed because a DataTable that belongs to one DataSet cannot be added to
            ' another. The copy also stays usable after ds is disposed.
            PlateDataSet1.Tables.Add(ds.Tables(0).Copy)

            ds.Dispose()

            FiksniResursi(MJESEC, GODINA)

        Catch ex As Exception
            ' Any failure, including one raised inside FiksniResursi, is reported here rather than
            ' rethrown, so the report object is still created, possibly without data or header
            ' values.
            GlobalServiceMessage("PLSpecifikacijaFbihRSReport", ex.ToString)
        Finally
            ' The client is released on every path, whether the load succeeded or failed. A faulted
            ' channel is aborted, since Close would throw on it.
            If cp.State = System.ServiceModel.CommunicationState.Faulted Then
                cp.Abort()
            Else
                cp.Close()
            End If
        End Try

    End Sub
#End Region

#Region "Private"
    Private Sub FiksniResursi(ByVal iMjesec As Int16, ByVal iGodina As Int16)

        Dim sMjesec As String
        Dim sGodina As String
        Dim sDan As String
        Dim sJIB As String

        lblFirma.Text = GetFirma().FirmaIme
        lblAdresa.Text = GetFirma().Adresa
        lblOpcina.Text = GetFirma().GradIme
        lblVrstaDjelatnosti.Text = GetFirma().Statistika

        lblDIO1.Text = LR(2514)
        lblDIO2.Text = LR(2517)
        lblDIO3.Text = LR(2519)
        lblDIO4.Text = LR(2521)
        lblDIO5.Text = LR(2524)
        lblBrojZaposlenih.Text = LR(2515)
        lblIzuzeciTacka10.Text = LR(2516)

        lblPIOFText.Text = LR(2518)
        lblPIORText.Text = LR(2518)
        lblPIOUkupnoText.Text = LR(2522)

        lblUkupneObavezeText.Text = LR(2523)
        lblIzjavaDole.Text = LR(2525)

        lblUkupneObavezeFBIHText.Text = LR(2528)

        lblPodNaslov.Text = LR(2526) & " " & LR(2527)

        lblPIODodText.Text = LR(2520)

        ' The JIB is split into digits only when it has exactly 13 characters. Otherwise the JIB
        ' labels keep their designed text.
        sJIB = GetFirma.JIB
        If sJIB.Length = 13 Then
            lblJIB1.Text = sJIB.Substring(0, 1)
            lblJIB2.Text = sJIB.Substring(1, 1)
            lblJIB3.Text = sJIB.Substring(2, 1)
            lblJIB4.Text = sJIB.Substring(3, 1)
            lblJIB5.Text = sJIB.Substring(4, 1)
            lblJIB6.Text = sJIB.Substring(5, 1)
            lblJIB7.Text = sJIB.Substring(6, 1)
            lblJIB8.Text = sJIB.Substring(7, 1)
            lblJIB9.Text = sJIB.Substring(8, 1)
            lblJIB10.Text = sJIB.Substring(9, 1)
            lblJIB11.Text = sJIB.Substring(10, 1)
            lblJIB12.Text = sJIB.Substring(11, 1)
            lblJIB13.Text = sJIB.Substring(12, 1)
        End If

        ' The month argument arrives offset by 800. For 803 the result 3 becomes "03", which gives
        ' "0" and "3" to both the from and to month labels.
        sMjesec = iMjesec - 800

        If sMjesec.Length = 1 Then
            sMjesec = "0" & sMjesec
        End If

        lblMjesecDo1.Text = sMjesec.Substring(0, 1)
        lblMjesecOd1.Text = sMjesec.Substring(0, 1)
        lblMjesecDo2.Text = sMjesec.Substring(1, 1)
        lblMjesecOd2.Text = sMjesec.Substring(1, 1)

        ' A two-digit year such as 24 becomes "2024". The four slices below need four characters.
        sGodina = iGodina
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

        ' The to-day is the month's last day, for example 29 for 802 in 2024. A month outside 1 to
        ' 12 after subtracting 800 makes DaysInMonth throw.
        sDan = Date.DaysInMonth(iGodina, iMjesec - 800).ToString

        If sDan.Length = 1 Then
            sDan = "0" & sDan
        End If

        lblDanDo1.Text = sDan.Substring(0, 1)
        lblDanDo2.Text = sDan.Substring(1, 1)
    End Sub
#End Region

End Class
