' Builds a payroll report form from data returned by the SolreRel service client. The constructor
' picks the service call by report name and shows any error text as a warning. The client is
' closed or aborted in every case. It then sets the title, the subtitle and the localized labels
' through LR, and calls FixedResursi for the company and user footer. Finally it copies the first
' two returned tables into PlateDataSet1.
Imports System.ServiceModel
Public Class PLZbriniReport

    ''' <summary>
    ''' Only "ZbirnaKesa" and "GodisnjaRekapitulacija" are handled. Any other name makes no service
    ''' call and leaves the titles unset. DIO is used only in the ZbirnaKesa subtitle, and RadnikIme
    ''' only in the annual subtitle.
    ''' </summary>
    Public Sub New(ByVal ReportName As String, ByVal PLZID As Integer, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal ENTITET As Short, DIO As Integer, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal RadnikIme As String)
        InitializeComponent()

        Dim errorText As String = String.Empty

        ' DS starts as an empty dataset, so the table-count check at the end still works when no
        ' call ran or the call threw.
        Dim DS As New DataSet("PlateDataSet1")


        Dim BL As New SolreRel.SolreRelClient

        ' Credentials and the endpoint address must be set before the first call on the client.
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try

            If ReportName = "ZbirnaKesa" Then
                DS = BL.ZbirnaKesa_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, errorText)
            ElseIf ReportName = "GodisnjaRekapitulacija" Then

                ' Both values are handed to the call and then shown with two decimals, so each
                ' label reads 0.00 unless the call changes its value.
                Dim PBRSati As Decimal = 0
                Dim PBRLMjeseca As Decimal = 0

                DS = BL.GodisnjiRekapitulacija_Izvjestaj(gFirmaGUID, Radnik, GodinaMjesecOd, GodinaMjesecDo, PBRSati, PBRLMjeseca, errorText)

                lblBrRadSati.Visible = True
                lblBrRadSati.Text = "PBR Sati: " & FormatNumber(PBRSati, 2)

                lblBrRadGod.Visible = True
                lblBrRadGod.Text = "PBR Mjeseci: " & FormatNumber(PBRLMjeseca, 2)

            End If

            ' errorText is checked after the call, so a message reported without an exception is
            ' still shown.
            If Not String.IsNullOrWhiteSpace(errorText) Then
                WarningMessage(errorText)
            End If

        Catch ex As Exception
            ' On an exception DS keeps its earlier value, which is usually the empty dataset, and
            ' the form is still built below.
            errorText = ex.Message
            WarningMessage(errorText)
        Finally
            ' This runs in Finally, so the client is closed or aborted even when the call throws.
            If BL.State = CommunicationState.Faulted Then
                BL.Abort()
            Else
                BL.Close()
            End If
        End Try

        If ReportName = "ZbirnaKesa" Then


            txtTitle.Text = LR(842, -1)

            If Not PLZID = -1 Then
                ' The month is shown as MJESEC minus 800, so 805 is displayed as 5. A PLZID of -1
                ' drops the DIO suffix.
                txtSubTitle.Text = CStr(MJESEC - 800) & " - " & CStr(GODINA) & " (" & DIO & ")"
            Else
                txtSubTitle.Text = CStr(MJESEC - 800) & " - " & CStr(GODINA)
            End If

        ElseIf ReportName = "GodisnjaRekapitulacija" Then

            txtTitle.Text = LR(870, -1)

            ' The worker name in parentheses is appended only when Radnik is non-empty.
            If String.IsNullOrEmpty(Radnik) Then
                txtSubTitle.Text = LR(608, -1) & " " & CStr(PLZID) & "/" & CStr(MJESEC) & " " & LR(609, -1) & " " & CStr(GODINA) & "/" & CStr(ENTITET)
            Else
                txtSubTitle.Text = LR(608, -1) & " " & CStr(PLZID) & "/" & CStr(MJESEC) & " " & LR(609, -1) & " " & CStr(GODINA) & "/" & CStr(ENTITET) & " (" & RadnikIme & ")"
            End If

        End If

        lblUkupnoSve.Text = LR(2717, -1) 'Ukupno sveukupno


        lblMasa.Text = LR(783, -1) + ":"
        lblDodaciGore.Text = LR(23, -1) + ":"
        lblBrutoII.Text = LR(779, -1) + ":"

        lblDoprinosiF2.Text = LR(844, -1)
        lblDoprinosiF.Text = LR(844, -1)

        lblPIOF.Text = LR(772, -1) + ":"
        lblZDRF.Text = LR(773, -1) + ":"
        lblNEZF.Text = LR(774, -1) + ":"

        lblPorN.Text = LR(1710, -1) + ":"
        lblPorV.Text = LR(2367, -1) + ":"

        lblBruto.Text = LR(778, -1) + ":"

        lblDoprinosiR2.Text = LR(845, -1)
        lblDoprinosiR.Text = LR(845, -1)


        lblPIOR.Text = LR(775, -1) + ":"
        lblZDRR.Text = LR(776, -1) + ":"
        lblNEZR.Text = LR(777, -1) + ":"

        lblDjeR.Text = LR(34, -1) + ":"

        lblNeto2.Text = LR(824, -1) + ":"
        lblNeto.Text = LR(404, -1) + ":"
        lblNetoSaPorezom.Text = LR(403, -1) + ":"
        lblPorez.Text = LR(823, -1) + ":"
        lblObustaveDodaci.Text = LR(835, -1) + "/" + LR(23, -1) + ":"
        lblDodaci.Text = LR(23, -1) + ":"
        lblObustave.Text = LR(835, -1) + ":"

        lblCash.Text = LR(784, -1) + ":"
        lblBrRad.Text = LR(2698, -1) + ":"
        lblSati2.Text = LR(825, -1) + ":"

        lblInvalidi.Text = LR(564, -1) + ":"
        lblKomore.Text = LR(1444, -1) + ":"

        txtOvlasteniLice.Text = LR(2238, -1) + ":" 'Ovlašteno lice:

        lblOsnNaziv.Text = LR(816, -1).ToUpper
        lblSati.Text = LR(825, -1).ToUpper
        lblIznos.Text = LR(778, -1).ToUpper
        lblUkupno.Text = LR(557, -1).ToUpper

        FixedResursi()

        PlateDataSet1.Tables.Clear()
        ' With fewer than two tables PlateDataSet1 stays empty after the Clear. Copy is needed
        ' because a DataTable can belong to only one DataSet.
        If DS.Tables.Count >= 2 Then
            PlateDataSet1.Tables.Add(DS.Tables(0).Copy)
            PlateDataSet1.Tables.Add(DS.Tables(1).Copy)
        End If

    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = modMain.GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' With DatumNaDokumentima set, the footer shows the first name, the surname initial and a
        ' dot, followed by the current date and time; otherwise it ends after the dot.
        If modMain.GetFirma.DatumNaDokumentima Then
            txtUser.Text = modMain.GetUser.Ime & " " & Microsoft.VisualBasic.Left(modMain.GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = modMain.GetUser.Ime & " " & Microsoft.VisualBasic.Left(modMain.GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
