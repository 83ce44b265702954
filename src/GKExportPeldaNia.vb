Imports System.Text

Public Class GKExportPeldaNia

    Private Sub GKExportPeldaNia_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Resursi()

        DefaultDates()

    End Sub

    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)

        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
    End Sub

    Private Sub DefaultDates()

        ' datumi vrijede za prethodni mjesec
        Dim nMjesec As Integer = Month(Now), nGodina As Integer = Year(Now)
        Dim nDanUMjesecu As Integer = 31
        ' January wraps to December of the prior year, e.g. January 2024 gives 2023-12.
        nMjesec = nMjesec - 1
        If nMjesec = 0 Then
            nMjesec = 12
            nGodina = nGodina - 1
        End If
        ' prema navedenom mjesecu odrediti broj dana u mjesecu
        Select Case nMjesec
            Case 4, 6, 9, 11
                nDanUMjesecu = 30
            Case 2
                If DateTime.IsLeapYear(nGodina) Then
                    nDanUMjesecu = 29
                Else
                    nDanUMjesecu = 28
                End If
            Case Else
                nDanUMjesecu = 31
        End Select

        ' In March 2024 this gives 2024-02-01 to 2024-02-29.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = FMDT(nGodina & "-" & nMjesec.ToString.PadLeft(2, "0") & "-01", DateFormat.ShortDate)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(nGodina & "-" & nMjesec.ToString.PadLeft(2, "0") & "-" & nDanUMjesecu.ToString, DateFormat.ShortDate)

    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ' DefaultDates fills only empty date editors, so dates the user picked are kept, while a
        ' cleared editor gets the previous month again.
        DefaultDates()

        ' The country code only names the output file, since the service receives just the company
        ' code. Empty falls back to BA, the designer default.
        If txtCountryCode.Text = "" Then txtCountryCode.Text = "BA"

        ' Postings, value 0, is the only option.
        If rgVrsta.EditValue = 0 Then Postings()

    End Sub

    ''' <summary>
    ''' Zero-pads month and day, e.g. 2024-03-05 gives 20240305.
    ''' </summary>
    Private Function PripremiFileNameDatum(ByVal Datum As Date) As String
        Dim nGodina As String = Year(Datum), nMjesec As String = Month(Datum).ToString.PadLeft(2, "0"), nDan As String = DateAndTime.Day(Datum).ToString.PadLeft(2, "0")
        Return nGodina & nMjesec & nDan
    End Function

    Private Sub Postings()
        Cursor.Current = Cursors.WaitCursor

        Dim ds As New DataSet("DS")
        Dim pOdDatum As Date, pDoDatum As Date
        Dim retMsg As String = ""

        pOdDatum = deOdDatum.EditValue
        pDoDatum = deDoDatum.EditValue
        Dim reportMsg As String = ""
        Dim myWCF As New LineWin.CloudRMServisi5.CloudRMServisi5Client
        myWCF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : myWCF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myWCF.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        Dim fName As String = ""
        Try
            ds = myWCF.Export_PeldaNia_Postings(gFirmaGUID, pOdDatum, pDoDatum, txtCompanyCode.Text, retMsg)
            myWCF.Close()
            ' ako postoji msg return treba ga ubacit u report msg za prikazat korisniku
            If Not String.IsNullOrWhiteSpace(retMsg) Then
                ' A message starting with WARNING: still lets the export go on and is shown by the
                ' export form; any other non-empty message stops here.
                If retMsg.StartsWith("WARNING:") Then
                    reportMsg = retMsg
                Else
                    Cursor.Current = Cursors.Default
                    ErrorMessage(retMsg)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try

        ' End date 2024-02-29 with code BA gives BA_Postings.20240229.csv.
        fName = txtCountryCode.Text & "_Postings." & PripremiFileNameDatum(deDoDatum.EditValue) & ".csv"

        Dim frm2 As New ExportToExcelForm
        frm2.myFileName = fName
        frm2.inDT = ds.Tables(0)
        frm2.myErr = reportMsg
        frm2.myFormat = "csv"
        frm2.myFormatCSVDelimiter = "|"
        frm2.myFormatCSVEncoding = System.Text.Encoding.ASCII
        frm2.myAddHeaders = False
        frm2.Show()

    End Sub

End Class
