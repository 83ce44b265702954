' Loads account turnover for customers, suppliers, others or accounts from the CloudGK web
' service, choosing the kind by the report name. It then fills the title and column captions with
' localized texts and copies the result into the report's Izvjestaji1 dataset. In each of the four
' branches, the service client is built with the auto-login credentials and is closed or aborted
' in a Finally block. Data is copied only when no error text came back and a "Promet" table
' exists. When iPeriod is 0, the rows are first re-sorted through a DataView chosen by iSort, and
' FixedResursi fills the footer fields.
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Public Class PrometReport

    ''' <summary>
    ''' Its values are the second argument to GKPrometSvega: Kupci=0, Dobavljaci=1, Ostali=2,
    ''' Konta=3.
    ''' </summary>
    Private Enum MojaVrsta
        Kupci = 0
        Dobavljaci
        Ostali
        Konta
    End Enum

    Public Sub New(ByVal ReportName As String, ByVal iSort As Integer, ByVal iPeriod As Integer, ByVal subTitle As String, ByVal StanjeNaDan As DateTime)
        InitializeComponent()
        ' Only the accounts report hides lblSifra and XrLabel1; the other three report kinds leave
        ' them as designed.
        If ReportName = "PrometKonta" Then
            lblSifra.Visible = False
            XrLabel1.Visible = False
        End If
        ' stErrorBL starts empty and is checked after the service call; a non-blank value shows a
        ' warning and later keeps any returned data out of the report.
        Dim stErrorBL As String = String.Empty
        ' MyData starts as an empty DataSet, so if the call throws or ReportName matches no case,
        ' the Tables.Contains check below fails and nothing is loaded.
        Dim MyData As New DataSet("Izvjestaji1")
        Dim service As New LineWin.CloudGK.CloudGKClient
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Select Case ReportName
            Case "PrometKupci"
                Try
                    ' The MojaVrsta value selects which turnover kind the service returns; iPeriod
                    ' and iSort are passed through unchanged.
                    MyData = service.GKPrometSvega(gFirmaGUID, MojaVrsta.Kupci, iPeriod, iSort, StanjeNaDan, stErrorBL)
                    If Not String.IsNullOrWhiteSpace(stErrorBL) Then
                        WarningMessage(stErrorBL)
                    End If
                Catch exc As Exception
                    GlobalServiceMessage("PrometReport-Kupci", exc.ToString)
                Finally
                    ' A faulted WCF channel is aborted because Close on it would throw; this runs
                    ' whether the call succeeded or threw.
                    If service.State = System.ServiceModel.CommunicationState.Faulted Then service.Abort() Else service.Close()
                End Try

                txtTitle.Text = LR(515, -1).ToUpper
                txtSubTitle.Text = subTitle

                lblSifra.Text = LR(181, -1)
                lblKonto.Text = LR(145, -1)
                lblNaziv.Text = LR(251, -1)
                lblDuguje.Text = LR(453, -1)
                lblPotrazuje.Text = LR(454, -1)
                lblSaldo.Text = LR(485, -1)
                lblUkupno.Text = LR(557, -1).ToUpper

            Case "PrometDobavljaci"
                Try
                    MyData = service.GKPrometSvega(gFirmaGUID, MojaVrsta.Dobavljaci, iPeriod, iSort, StanjeNaDan, stErrorBL)
                    If Not String.IsNullOrWhiteSpace(stErrorBL) Then
                        WarningMessage(stErrorBL)
                    End If
                Catch exc As Exception
                    GlobalServiceMessage("PrometReport-Dobavljaci", exc.ToString)
                Finally
                    If service.State = System.ServiceModel.CommunicationState.Faulted Then service.Abort() Else service.Close()
                End Try

                txtTitle.Text = LR(516, -1).ToUpper
                txtSubTitle.Text = subTitle

                lblSifra.Text = LR(181, -1)
                lblKonto.Text = LR(145, -1)
                lblNaziv.Text = LR(251, -1)
                lblDuguje.Text = LR(453, -1)
                lblPotrazuje.Text = LR(454, -1)
                lblSaldo.Text = LR(485, -1)
                lblUkupno.Text = LR(557, -1).ToUpper

            Case "PrometOstali"
                Try
                    MyData = service.GKPrometSvega(gFirmaGUID, MojaVrsta.Ostali, iPeriod, iSort, StanjeNaDan, stErrorBL)
                    If Not String.IsNullOrWhiteSpace(stErrorBL) Then
                        WarningMessage(stErrorBL)
                    End If
                Catch exc As Exception
                    GlobalServiceMessage("PrometRerport-Ostali", exc.ToString)
                Finally
                    If service.State = System.ServiceModel.CommunicationState.Faulted Then service.Abort() Else service.Close()
                End Try
                txtTitle.Text = LR(517, -1).ToUpper
                txtSubTitle.Text = subTitle
                lblSifra.Text = LR(181, -1)
                lblKonto.Text = LR(145, -1)
                lblNaziv.Text = LR(251, -1)
                lblDuguje.Text = LR(453, -1)
                lblPotrazuje.Text = LR(454, -1)
                lblSaldo.Text = LR(485, -1)
                lblUkupno.Text = LR(557, -1).ToUpper

            Case "PrometKonta"
                Try
                    MyData = service.GKPrometSvega(gFirmaGUID, MojaVrsta.Konta, iPeriod, iSort, StanjeNaDan, stErrorBL)
                    If Not String.IsNullOrWhiteSpace(stErrorBL) Then
                        WarningMessage(stErrorBL)
                    End If
                Catch exc As Exception
                    GlobalServiceMessage("PrometReport-Konta", exc.ToString)
                Finally
                    If service.State = System.ServiceModel.CommunicationState.Faulted Then service.Abort() Else service.Close()
                End Try
                txtTitle.Text = LR(66, -1).ToUpper
                txtSubTitle.Text = subTitle

                lblSifra.Text = LR(181, -1)
                lblKonto.Text = LR(145, -1)
                ' The accounts report captions its name column with LR(146), while the other three
                ' kinds use LR(251).
                lblNaziv.Text = LR(146, -1)
                lblDuguje.Text = LR(453, -1)
                lblPotrazuje.Text = LR(454, -1)
                lblSaldo.Text = LR(485, -1)
                lblUkupno.Text = LR(557, -1).ToUpper
        End Select

        FixedResursi()
        ' Both conditions must hold: a warning text or a missing "Promet" table leaves Izvjestaji1
        ' as designed.
        If String.IsNullOrWhiteSpace(stErrorBL) AndAlso MyData.Tables.Contains("Promet") Then
            ' Only period 0 is re-sorted here; any other period keeps the row order the service
            ' returned.
            If iPeriod = 0 Then
                Dim dv As New DataView(MyData.Tables("Promet"))

                ' The pairs 0/3, 1/4 and 2/5 sort alike. For example, iSort 4 sorts suppliers by
                ' Saldo ascending and the other kinds by Saldo descending. Values 16 and 19 sort
                ' by NAZIV only for customers, and any other value leaves dv unsorted.
                If iSort = 0 Or iSort = 3 Then
                    dv.Sort = "SIFRA,KONTO"
                ElseIf iSort = 1 Or iSort = 4 Then
                    If ReportName = "PrometDobavljaci" Then
                        dv.Sort = "Saldo,KONTO"
                    Else
                        dv.Sort = "Saldo DESC,KONTO"
                    End If
                ElseIf iSort = 2 Or iSort = 5 Then
                    If ReportName = "PrometDobavljaci" Then
                        dv.Sort = "POTRAZUJE DESC,KONTO"
                    Else
                        dv.Sort = "DUGUJE DESC,KONTO"
                    End If
                ElseIf iSort = 16 Or iSort = 19 Then
                    If ReportName = "PrometKupci" Then
                        dv.Sort = "NAZIV,KONTO"
                    End If
                End If

                Dim tble As New DataTable("Promet")
                ' ToTable materializes the rows in the view's sort order, replacing the table
                ' created on the line above.
                tble = dv.ToTable

                ' Clearing first leaves Izvjestaji1 with exactly one table, the freshly sorted
                ' copy.
                Izvjestaji1.Tables.Clear()
                Izvjestaji1.Tables.Add(tble.Copy)
                tble.Dispose()

            Else
                Izvjestaji1.Tables.Clear()
                ' A copy is added because MyData, which owns the original table, is disposed
                ' below.
                Izvjestaji1.Tables.Add(MyData.Tables("Promet").Copy)


            End If
        End If
        MyData.Dispose()
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            ' The user line is the first name, a space, the first letter of the surname and ". ",
            ' followed by the current date and time only when the company's DatumNaDokumentima
            ' flag is set.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
