' Builds an owner contribution specification report. The constructor loads data from the SolreRel
' web service for the given company, PLZID, month, year and entity. It passes each row's
' VlasnikJMB through Kockice and binds a copy of the first table to PlateDataSet1. FiksniResursi
' then fills the header labels from the company record and the period, and zaEntitetRadnika picks
' the form text or a shorter layout. At print time lbl22_Iznos shows the sum of three other
' labels. Service errors become warnings, exceptions go to GlobalServiceMessage, and the client is
' always closed or aborted.
Imports DevExpress.XtraReports.UI
Imports LineWin.SolreRel
Imports System.Drawing.Printing

Partial Public Class PLSpecifikacijaVlasnikReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal PLZID As Integer, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal zaEntitetRadnika As Short)
        ' This call is required by the designer.
        InitializeComponent()

        ' The credentials and the endpoint from Get_BL_Service_URI must be set on the client
        ' before its first call.
        Dim SolreRelService As New SolreRel.SolreRelClient
        SolreRelService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        SolreRelService.ClientCredentials.UserName.Password = gAutoLoginPassword
        SolreRelService.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("SolreRel"))
        Dim szErrorMsg As String = String.Empty

        Try

            Dim ds As DataSet
            ' The service reports a failure through szErrorMsg; a non-empty message is shown and
            ' the rows are left unchanged.
            ds = SolreRelService.SpecifikacijaVlasnik_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, zaEntitetRadnika, szErrorMsg)
            If Not String.IsNullOrEmpty(szErrorMsg) Then
                WarningMessage(szErrorMsg)
            ElseIf Not ds Is Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim row As Integer = 0
                With ds.Tables(0)
                    ' A DBNull in VlasnikJMB makes CStr throw, which lands in the Catch below and
                    ' skips the remaining label setup.
                    While row <= .Rows.Count - 1
                        .Rows(row)("VlasnikJMB") = Kockice(CStr(.Rows(row)("VlasnikJMB")))
                        row += 1
                    End While
                End With

            End If

            ' The report binds to at most one table: old tables are cleared and a copy is added when
            ' the service returned one, because ds is disposed right after.
            PlateDataSet1.Tables.Clear()
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                PlateDataSet1.Tables.Add(ds.Tables(0).Copy)
            End If

            ' The copy added above keeps the data after this dataset is released.
            If Not ds Is Nothing Then ds.Dispose()

            'Resursi koji ne ovise o SQL-u
            FiksniResursi(MJESEC, GODINA)

            ' A nonzero entity keeps every row and only changes the form text; zero hides the
            ' three "a" rows and closes the gap they leave.
            If zaEntitetRadnika <> 0 Then
                lblObrazac.Text = "Obrazac 2002-A"
                lblTitle.Text = "Specifikacija uz uplatu doprinosa poduzetnika sa prebivalištem u RS i BD, koji samostalnu djelatnost obavljaju na teritoriji " & "FBiH"
            Else
                lbl20a_RBR.Visible = False
                lbl20a_Naziv.Visible = False
                lbl20a_Stopa.Visible = False
                lbl20a_Iznos.Visible = False

                lbl21a_RBR.Visible = False
                lbl21a_Naziv.Visible = False
                lbl21a_Stopa.Visible = False
                lbl21a_Iznos.Visible = False

                lbl22a_RBR.Visible = False
                lbl22a_Naziv.Visible = False
                lbl22a_Stopa.Visible = False
                lbl22a_Iznos.Visible = False

                ' The order matters: lbl22 takes lbl21's old position before lbl21 moves into
                ' lbl20a's slot; reversing it would stack both rows at lbl20a's position.
                lbl22_RBR.LocationF = lbl21_RBR.LocationF
                lbl22_Naziv.LocationF = lbl21_Naziv.LocationF
                lbl22_Stopa.LocationF = lbl21_Stopa.LocationF
                lbl22_Iznos.LocationF = lbl21_Iznos.LocationF


                lbl21_RBR.LocationF = lbl20a_RBR.LocationF
                lbl21_Naziv.LocationF = lbl20a_Naziv.LocationF
                lbl21_Stopa.LocationF = lbl20a_Stopa.LocationF
                lbl21_Iznos.LocationF = lbl20a_Iznos.LocationF

                ' These replacements edit the texts already loaded by FiksniResursi, so they must
                ' run after that call.
                If gLanguage.ToLower = "hrvatski" Then
                    XrLabel6.Text = "Dio 1 - Podatci o registriranoj djelatnosti"
                    lblBrojZaposlenih.Text = "Broj uposlenih"

                    lblPIOText.Text = lblPIOText.Text.Replace("penzijsko", "mirovinosko")
                    lblIzjavaDole.Text = lblIzjavaDole.Text.Replace("tačni", "točni")

                End If
            End If


        Catch ex As Exception
            GlobalServiceMessage("PLSpecifikacijaVlasnikReport", ex.ToString)

        Finally
            ' This runs in Finally so the service client is closed, or aborted when faulted, on the
            ' error and exception paths too.
            If SolreRelService.State = System.ServiceModel.CommunicationState.Faulted Then
                SolreRelService.Abort()
            Else
                SolreRelService.Close()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Writes the period digits into separate one-character boxes. Both the "Od" and "Do" boxes get
    ''' the same month and year, and the day box gets that month's last day.
    ''' </summary>
    Private Sub FiksniResursi(ByVal iMjesec As Short, ByVal iGodina As Short)
        'Header - Firma
        lblFirma.Text = GetFirma().FirmaIme
        lblAdresa.Text = GetFirma().Adresa
        lblOpcina.Text = GetFirma().GradIme
        lblVrstaDjelatnosti.Text = GetFirma().Statistika

        lblBrojZaposlenih.Text = LR(2515, -1)
        lblPIOText.Text = LR(2518, -1)
        lblIzjavaDole.Text = LR(2525, -1)

        Dim firmaJIB As String = GetFirma.JIB
        ' The JIB is split only when it has exactly 13 characters; any other length leaves the JIB
        ' labels with their designer text.
        If firmaJIB.Length = 13 Then

            lblJIB1.Text = firmaJIB.Substring(0, 1)
            lblJIB2.Text = firmaJIB.Substring(1, 1)

            lblJIB3.Text = firmaJIB.Substring(2, 1)
            lblJIB4.Text = firmaJIB.Substring(3, 1)

            lblJIB5.Text = firmaJIB.Substring(4, 1)
            lblJIB6.Text = firmaJIB.Substring(5, 1)
            lblJIB7.Text = firmaJIB.Substring(6, 1)

            lblJIB8.Text = firmaJIB.Substring(7, 1)
            lblJIB9.Text = firmaJIB.Substring(8, 1)

            lblJIB10.Text = firmaJIB.Substring(9, 1)
            lblJIB11.Text = firmaJIB.Substring(10, 1)
            lblJIB12.Text = firmaJIB.Substring(11, 1)
            lblJIB13.Text = firmaJIB.Substring(12, 1)

        End If

        ' The month is the parameter minus 800, padded to two digits: for example, 803 gives "3",
        ' then "03", then labels "0" and "3".
        Dim Mjesec As String = CStr(iMjesec - 800)
        If Mjesec.Length = 1 Then
            Mjesec = "0" + Mjesec
        End If

        lblMjesecDo1.Text = Mjesec.Substring(0, 1)
        lblMjesecOd1.Text = Mjesec.Substring(0, 1)
        lblMjesecDo2.Text = Mjesec.Substring(1, 1)
        lblMjesecOd2.Text = Mjesec.Substring(1, 1)

        Dim Godina As String = CStr(CInt(iGodina))
        ' A two-digit year gets the prefix "20", so 24 becomes "2024". A one- or three-digit value
        ' would make the Substring calls below throw.
        If Godina.Length = 2 Then
            Godina = "20" + Godina
        End If
        lblGodinaOd1.Text = Godina.Substring(0, 1)
        lblGodinaOd2.Text = Godina.Substring(1, 1)
        lblGodinaOd3.Text = Godina.Substring(2, 1)
        lblGodinaOd4.Text = Godina.Substring(3, 1)
        lblGodinaDo1.Text = Godina.Substring(0, 1)
        lblGodinaDo2.Text = Godina.Substring(1, 1)
        lblGodinaDo3.Text = Godina.Substring(2, 1)
        lblGodinaDo4.Text = Godina.Substring(3, 1)

        ' DaysInMonth uses the raw iGodina, not the prefixed string. For example, year 2024 and
        ' 802 give 29, shown as "2" and "9".
        Dim Dan = System.DateTime.DaysInMonth(iGodina, iMjesec - 800).ToString
        If Dan.Length = 1 Then
            Dan = "0" + Dan
        End If
        lblDanDo1.Text = Dan.Substring(0, 1)
        lblDanDo2.Text = Dan.Substring(1, 1)

    End Sub

    ''' <summary>
    ''' Blank lblPIOR shows 0.00; otherwise lblPIOR, lblZDRR and lbl21_Iznos must each parse as
    ''' Decimal, for example 100.50 + 20 + 5 gives 125.50.
    ''' </summary>
    Private Sub lbl22_Iznos_BeforePrint(sender As Object, e As PrintEventArgs) Handles lbl22_Iznos.BeforePrint
        If Not String.IsNullOrWhiteSpace(lblPIOR.Text) Then
            lbl22_Iznos.Text = FormatNumber(CDec(lblPIOR.Text) + CDec(lblZDRR.Text) + CDec(lbl21_Iznos.Text), 2)
        Else
            lbl22_Iznos.Text = FormatNumber(0, 2)
        End If

    End Sub
End Class
