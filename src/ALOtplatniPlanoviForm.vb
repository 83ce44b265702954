' Shows, for a chosen period, either credit balances as of the end date or repayment plans by
' invoice, both fetched from the CloudRM service, and prints what the grid currently holds. On
' load the period runs from 1 January of the current year to today, and printing is disabled.
' Prikazi binds the service's first table to the grid and enables printing only when that table
' has rows. Printing then reads the table back from the grid, so it always uses the last result
' that was shown.
Imports System.ServiceModel

''' <summary>
''' Otplatni planovi: za period se prikazuje stanje potrazivanja po kreditima (Fakture_OP_Manager,
''' stanje na dan "do datuma") ili otplatni planovi po fakturama (Fakture_OP_Manager_Fakture), a
''' Printaj ih daje u RMOtplatniIzvjestaj (vrsta 0 ili 1).
''' </summary>
Public Class ALOtplatniPlanoviForm

    Private Sub ALOtplatniPlanoviForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        deOdDatum.EditValue = New Date(Today.Year, 1, 1)
        deDoDatum.EditValue = Today
        ' The checkbox starts from the firm's chronological-closing setting. It is passed to the
        ' service only for the balances kind.
        ceSamoHronoloski.Checked = GetFirma.ZatvaranjeHronoloski
        btnPrintaj.Enabled = False
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the grid for the given period and kind (0 balances, 1 plans by invoice).</summary>
    Friend Function Prikazi(ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal SamoHronoloski As Boolean) As DataTable
        ' A new client is built on every call, using the auto-login credentials and the endpoint
        ' resolved for "CloudRM".
        Dim cloudR As New CloudRM.CloudRMClient
        cloudR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudR.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudR.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Try
            Dim ds As DataSet
            ' Vrsta 1 calls the by-invoice method, which takes no SamoHronoloski. Any other value
            ' calls the balances method.
            If Vrsta = 1 Then
                ds = cloudR.Fakture_OP_Manager_Fakture(gFirmaGUID, OdDat, DoDat, sMessage)
            Else
                ds = cloudR.Fakture_OP_Manager(gFirmaGUID, OdDat, DoDat, SamoHronoloski, sMessage)
            End If
            cloudR.Close()
            ' A service message is shown as a warning but does not stop the returned table from
            ' being used.
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            ' On any exception the channel is aborted rather than closed, and dt stays Nothing, so
            ' the steps below clear the grid and disable printing.
            cloudR.Abort()
            GlobalServiceMessage("ALOtplatniPlanoviForm-Prikazi", ex.ToString)
        End Try

        GControl.DataSource = dt
        btnPrintaj.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)
        Return dt
    End Function

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        ' Nothing happens if either date editor is empty.
        If deOdDatum.Text = "" OrElse deDoDatum.Text = "" Then Exit Sub
        SetHourGlass(True)
        Prikazi(CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), CShort(rgVrsta.EditValue), ceSamoHronoloski.Checked)
        SetHourGlass(False)
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        If dt Is Nothing Then Exit Sub
        ' The report's bindings name DT_OtplaniReport; it gets its own copy of the rows.
        Dim kopija As DataTable = dt.Copy
        kopija.TableName = "DT_OtplaniReport"
        ' The period and kind are read from the editors again here and passed to the report with
        ' the copied rows.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New RMOtplatniIzvjestaj(kopija, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), CShort(rgVrsta.EditValue))
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
        myPrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
