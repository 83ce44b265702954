' Lists orders for one warehouse and date, fetched from the cloud service, and lets the user turn
' the selected ones into lines of calculation myUZagID. Load sets the date to today and fills the
' grid. Kreiraj sends the selected order ids in one service call. btnKreiraj_Click reports any
' failure; otherwise it invokes the callback and closes the form. myUZagID and mySkladiste are
' read by both service calls, so they must hold their values before Load runs PopulateGrid.
Imports System.IO
Imports System.ServiceModel

''' <summary>
''' Kreiranje stavki kalkulacije myUZagID iz narudzbi: Kalkulacije_GridStavkeIzNarudzbi daje narudzbe
''' za skladiste na dan, Kalkulacija_ServisIzNarudzbe od oznacenih pravi stavke; pozivalac dobija ID
''' zaglavlja kroz SetPopulateRMCallBack.
''' </summary>
Public Class KalkulacijeServisiForm
    Friend myVrstaDokumenta As VrsteDokumenata
    Friend myVrstaSkladista As VrsteSkladista
    Friend mySkladiste As Short
    Friend myPartnerPLU As Integer = -1
    Friend myUZagID As Integer
    Friend myPosiljalac As String

    Private _SetPopulateRMCallBack As PopulateRMDelegat

    Public WriteOnly Property SetPopulateRMCallBack As PopulateRMDelegat
        Set(value As PopulateRMDelegat)
            _SetPopulateRMCallBack = value
        End Set
    End Property

    Private Sub KalkulacijeServisiForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        dtNaDan.DateTime = Now.Date
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' A new client is built for each call, with the auto-login credentials and the endpoint
    ''' resolved for CloudRMServisi3, and it is closed right after use.
    ''' </summary>
    Private Function NoviKlijent() As CloudRMServisi3.CloudRMServisi3Client
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Return ws
    End Function

    ''' <summary>Narudzbe od kojih se mogu praviti stavke kalkulacije.</summary>
    Friend Sub PopulateGrid()
        Dim sMessage As String = ""
        Dim isZip As Boolean = False
        Dim podaci As Byte() = Nothing
        SetHourGlass(True)
        Try
            Dim ws As CloudRMServisi3.CloudRMServisi3Client = NoviKlijent()
            ' The service returns its error text in sMessage, and isZip says whether the returned
            ' bytes must be unzipped or read as plain XML.
            podaci = ws.Kalkulacije_GridStavkeIzNarudzbi(gFirmaGUID, myUZagID, mySkladiste, dtNaDan.DateTime.Date, sMessage, isZip)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Kalkulacije_GridStavkeIzNarudzbi", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A service message stops loading, so the grid keeps its previous rows.
        If NullToPrazno(sMessage) <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If podaci Is Nothing Then Exit Sub
        Dim ds As New DataSet
        Using ms As New MemoryStream(podaci)
            If isZip Then ds = UnZip_MS_HDD(ms) Else ds.ReadXml(ms)
        End Using
        If ds.Tables.Count > 0 Then
            ' Columns are cleared so the grid builds them again from the new table's columns.
            gvNarudzbe.Columns.Clear()
            gcNarudzbe.DataSource = ds.Tables(0)
        End If
    End Sub

    ''' <summary>Pravi stavke kalkulacije od oznacenih narudzbi; vraca poruku servisa ("" kad je uspjelo).</summary>
    Friend Function Kreiraj() As String
        Dim niz As New List(Of String)
        ' Negative handles, such as group rows, are skipped, so only data rows give an RMZ_ID.
        For Each rh As Integer In gvNarudzbe.GetSelectedRows()
            If rh >= 0 Then niz.Add(NullToPrazno(gvNarudzbe.GetDataRow(rh)("RMZ_ID")))
        Next
        ' With nothing selected, a message text is returned instead of calling the service, and
        ' btnKreiraj_Click shows it as a warning.
        If niz.Count = 0 Then Return LR(175, -1)
        Dim ws As CloudRMServisi3.CloudRMServisi3Client = NoviKlijent()
        ' Duplicate ids are sent once, joined by commas, e.g. "12,15".
        Dim sMess As String = ws.Kalkulacija_ServisIzNarudzbe(gFirmaGUID, String.Join(",", niz.Distinct), myUZagID, mySkladiste, CByte(myVrstaSkladista), chkPoStavkama.Checked, 0)
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnOsvjezi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnKreiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKreiraj.Click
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
            GlobalServiceMessage("Kalkulacija_ServisIzNarudzbe", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' Any non-empty message keeps the form open and skips the callback.
        If sMess <> "" Then
            WarningMessage(sMess)
            Exit Sub
        End If
        ' The callback gets the header id, so the caller can reload that calculation's lines.
        If _SetPopulateRMCallBack IsNot Nothing Then _SetPopulateRMCallBack.Invoke(myUZagID)
        Me.Close()
    End Sub

    ''' <summary>Kraj snimanja kroz classRMZag: poruka servisa, pa osvjezavanje pozivaoca.</summary>
    Public Sub PorukaKraja(ByVal dataTablePrenosa As DataTable, ByVal msg As String)
        If Not String.IsNullOrEmpty(msg) Then MyNotePad(msg)
        If _SetPopulateRMCallBack IsNot Nothing Then _SetPopulateRMCallBack.Invoke(myUZagID)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
