' Creates supplier order lines automatically through the CloudRM service, for the header myZagID
' and the supplier myDobavljac. Load sets the defaults: the last month up to today, 30 days, 100
' percent and the supplier-only flag, and it fills the warehouse grid. btnKreiraj_Click needs at
' least one selected warehouse. It then calls Kreiraj, which sends the form values and the
' comma-joined warehouse IDs, shows any message that comes back, passes that message to
' SetCallBack and closes the form.
Imports System.ServiceModel

''' <summary>
''' Automatska narudzba dobavljacu myDobavljac u zaglavlje myZagID (NarudzbeDob_Auto): kolicine iz prodaje
''' u periodu za zadani broj dana zalihe i procenat, za grupe i oznacena skladista; pozivalac osvjezava
''' kroz SetCallBack.
''' </summary>
Public Class NarudzbeDobavAutoForm
    Friend myZagID As Integer
    Friend myDobavljac As String = ""
    Friend SetCallBack As SetNapomeneDelegat

    Private Sub NarudzbeDobavAutoForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        dtOdDat.DateTime = Now.Date.AddMonths(-1)
        dtDoDat.DateTime = Now.Date
        spnDani.EditValue = 30
        spnPosto.EditValue = 100
        chkSamoOdDobavljaca.Checked = True
        gcSkladista.DataSource = classSklad.PopulateGridSklad(True, 0)
    End Sub

    Friend Function NizSkladista() As String
        Dim niz As New List(Of String)
        ' Negative handles are group rows and are skipped. Selected rows with SKL_ID 1 and 3 give
        ' "1,3".
        For Each rh As Integer In gvSkladista.GetSelectedRows()
            If rh >= 0 Then niz.Add(NullToPrazno(gvSkladista.GetDataRow(rh)("SKL_ID")))
        Next
        Return String.Join(",", niz)
    End Function

    ''' <summary>Pravi stavke narudzbe; vraca poruku servisa.</summary>
    Friend Function Kreiraj() As String
        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        ' Both dates are sent without their time part, and an empty spin value is sent as 0.
        Dim sMess As String = ws.NarudzbeDob_Auto(gFirmaGUID, gLanguage, myZagID, dtOdDat.DateTime.Date, dtDoDat.DateTime.Date, CInt(NullToNula(spnDani.EditValue)),
                                                  CInt(NullToNula(spnPosto.EditValue)), txtGrupe.Text.Trim, NizSkladista(), chkSamoOdDobavljaca.Checked, chkZaokruzi.Checked, myDobavljac)
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnKreiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKreiraj.Click
        ' An empty list means no warehouse row is selected, so the service is never called.
        If NizSkladista() = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim sMess As String
        SetHourGlass(True)
        Try
            sMess = Kreiraj()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("NarudzbeDob_Auto", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If sMess <> "" Then MyNotePad(sMess)
        ' The callback runs even when the message is empty.
        If SetCallBack IsNot Nothing Then SetCallBack.Invoke(sMess)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
