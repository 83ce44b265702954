' Builds a customer order from a customer code, a warehouse, a date and item codes with
' quantities, then creates it through the NarudzbeKupacaWizardKreiranje service call. The caller
' sets vrstaDokumenta, vrstaSkladista and SamoCallback before the form loads, because Load reads
' vrstaSkladista. Load binds the warehouse lookup and the item grid. The create button validates
' the input, has NarudzbaDS pack everything into a DataSet and passes it to Kreiraj. Only an empty
' service reply counts as success, which fires the callback and closes the form.
Imports System.ServiceModel

''' <summary>
''' Nova narudzba kupca u koracima: kupac, skladiste vrste vrstaSkladista i datum, pa sifre i kolicine;
''' NarudzbeKupacaWizardKreiranje pravi narudzbu (vrsta dokumenta vrstaDokumenta) iz zaglavlja i stavki,
''' a pozivalac osvjezava zaglavlja kroz SamoCallback.
''' </summary>
Public Class RMNarudzbeKupacaWizard
    Friend vrstaDokumenta As VrsteDokumenata
    Friend vrstaSkladista As VrsteSkladista
    Friend SamoCallback As RefreshDelegat

    ''' <summary>
    ''' Created in Load, so NarudzbaDS must not run before Load or Clone throws on Nothing.
    ''' </summary>
    Friend dtStavke As DataTable

    Private Sub RMNarudzbeKupacaWizard_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        dtDatum.DateTime = Now.Date
        lueSkladiste.Properties.DataSource = classSklad.PopulateLookupSklad(vrstaSkladista, -1)
        lueSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        lueSkladiste.Properties.ValueMember = "SKL_ID"
        dtStavke = New DataTable("Stavke")
        dtStavke.Columns.Add("RMS_SIFRA", GetType(String))
        dtStavke.Columns.Add("RMS_IZLAZ", GetType(Decimal))
        ' Twenty blank rows give the grid fixed entry slots; NarudzbaDS drops any rows left empty.
        For i As Integer = 1 To 20
            dtStavke.Rows.Add(DBNull.Value, DBNull.Value)
        Next
        gcStavke.DataSource = dtStavke
    End Sub

    ''' <summary>Zaglavlje (RMZ_PARTNER, RMZ_SKLADISTE, RMZ_DATDOK, RMZ_VD) i upisane stavke.</summary>
    Friend Function NarudzbaDS() As DataSet
        Dim ds As New DataSet("Narudzba")
        Dim zag As DataTable = ds.Tables.Add("Zaglavlje")
        zag.Columns.Add("RMZ_PARTNER", GetType(String))
        zag.Columns.Add("RMZ_SKLADISTE", GetType(Short))
        zag.Columns.Add("RMZ_DATDOK", GetType(Date))
        zag.Columns.Add("RMZ_VD", GetType(Short))
        ' CShort on an empty EditValue would throw, so btnKreiraj checks the warehouse first. The
        ' date is cut to midnight.
        zag.Rows.Add(txtKupac.Text.Trim, CShort(lueSkladiste.EditValue), dtDatum.DateTime.Date, CShort(vrstaDokumenta))
        ' Clone copies only the schema, so the table is also named "Stavke", and btnKreiraj looks
        ' it up by that name.
        Dim sta As DataTable = dtStavke.Clone
        For Each dr As DataRow In dtStavke.Rows
            ' A row is kept only with a non-blank trimmed code and a nonzero quantity. For
            ' example, " A1 " with 0 is dropped, while "A1" with -2 is kept.
            If NullToPrazno(dr("RMS_SIFRA")).Trim <> "" AndAlso NullToNula(dr("RMS_IZLAZ")) <> 0 Then sta.ImportRow(dr)
        Next
        ds.Tables.Add(sta)
        Return ds
    End Function

    Friend Function Kreiraj(ByVal ds As DataSet) As String
        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        ' The reply is a message text; btnKreiraj treats an empty reply as success.
        Dim sMess As String = ws.NarudzbeKupacaWizardKreiranje(gFirmaGUID, ds)
        ' Reached only if the call returns; otherwise the exception goes to btnKreiraj and the
        ' client is not closed here.
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnKreiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKreiraj.Click
        If txtKupac.Text.Trim = "" OrElse lueSkladiste.EditValue Is Nothing Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim ds As DataSet = NarudzbaDS()
        ' All rows were filtered out as blank, so nothing would be ordered.
        If ds.Tables("Stavke").Rows.Count = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim sMess As String
        SetHourGlass(True)
        Try
            sMess = Kreiraj(ds)
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("NarudzbeKupacaWizardKreiranje", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A non-empty reply is shown and the form stays open with the entered data.
        If sMess <> "" Then
            WarningMessage(sMess)
            Exit Sub
        End If
        ' The callback is optional; without it the form just closes.
        If SamoCallback IsNot Nothing Then SamoCallback.Invoke()
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
