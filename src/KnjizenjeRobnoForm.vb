' Posts goods documents to an order through CloudRM6 Knjizenje_Robno. Before showing the form, the
' caller sets the document kind, warehouse, suggested year, the IDs to post and the documents
' table. On load, PripremiDokumente copies only the rows with chosen IDs into ZaKnjizenje, which
' is both shown in the grid and sent. Knjizi returns the service's table of posted documents. That
' table goes to SetProknjizenoCallBack before the form closes; a Nothing result from a failure
' keeps the form open.
Imports System.ServiceModel

''' <summary>
''' Knjizenje dokumenata robnog poslovanja na nalog (Knjizenje_Robno): pozivalac daje vrstu dokumenta
''' (myPosiljalac), skladiste, prijedlog godine, ID-ove za knjizenje (nizKnjizi) i tabelu dokumenata
''' (DTKnjizenja); proknjizeni dokumenti se vracaju kroz SetProknjizenoCallBack.
''' </summary>
Public Class KnjizenjeRobnoForm
    Friend myPosiljalac As VrsteDokumenata
    Friend mySkladiste As Short
    Friend PrijedlogGodine As Short
    Friend nizKnjizi As String()
    Friend DTKnjizenja As DataTable
    Friend SetProknjizenoCallBack As KnjizenjeDelegat

    ''' <summary>Dokumenti koji se knjize: redovi DTKnjizenja ciji je ID u nizKnjizi.</summary>
    Friend ZaKnjizenje As DataTable

    Private Sub KnjizenjeRobnoForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        lueVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        lueVN.Properties.DisplayMember = "DM"
        lueVN.Properties.ValueMember = "VM"
        ' PrijedlogGodine 0 or the current year gives today; any other year gives December 31 of
        ' that year.
        If PrijedlogGodine > 0 AndAlso PrijedlogGodine <> Now.Year Then
            dtDatNalog.DateTime = New Date(PrijedlogGodine, 12, 31)
        Else
            dtDatNalog.DateTime = Now.Date
        End If
        PripremiDokumente()
        gcDokumenti.DataSource = ZaKnjizenje
    End Sub

    Private Sub Resursi()
        lblNalog.Text = LR(489)
        btnIzlaz.Text = LR(15, 0)
    End Sub

    Friend Sub PripremiDokumente()
        ' Clone copies only the columns, not the rows; without DTKnjizenja the result is an empty
        ' table with no columns.
        ZaKnjizenje = If(DTKnjizenja Is Nothing, New DataTable, DTKnjizenja.Clone)
        ' The callers' tables have no name, and a table without one cannot be sent to the service.
        ZaKnjizenje.TableName = "DTKnjizi"
        If DTKnjizenja Is Nothing OrElse nizKnjizi Is Nothing Then Exit Sub
        ' IDs are matched as text, so an ID of 42 matches "42". Duplicate entries in nizKnjizi
        ' collapse in the set, and each row of DTKnjizenja is imported at most once.
        Dim ids As New HashSet(Of String)(nizKnjizi)
        For Each dr As DataRow In DTKnjizenja.Rows
            ' ImportRow keeps the row's values and its row state.
            If ids.Contains(NullToPrazno(dr("ID"))) Then ZaKnjizenje.ImportRow(dr)
        Next
        ' Every imported row is marked Unchanged before the table is bound and sent.
        ZaKnjizenje.AcceptChanges()
    End Sub

    ''' <summary>Knjizi dokumente; vraca tabelu proknjizenih (Nothing kad servis odbije).</summary>
    Friend Function Knjizi() As DataTable
        Dim sMessage As String = ""
        Dim proknjizeno As DataTable = Nothing
        SetHourGlass(True)
        Try
            Dim ws As New CloudRM6.CloudRM6Client
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM6"))
            ' The two check boxes go as 1 or 0 shorts, the order date is cut to the day, and the
            ' VN is sent as "" when none is chosen.
            proknjizeno = ws.Knjizenje_Robno(gFirmaGUID, ZaKnjizenje, CShort(myPosiljalac), NullToPrazno(lueVN.EditValue), txtNalog.Text.Trim, dtDatNalog.DateTime.Date,
                                             txtOpis.Text.Trim, CShort(If(chkGZ.Checked, 1, 0)), CShort(If(chkGNC.Checked, 1, 0)), chkKnjiziGK.Checked,
                                             txtMPKupac.Text.Trim, chkAzurirajCijene.Checked, chkZbirno.Checked, 0, sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Return Nothing
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Knjizenje_Robno", ex.ToString)
            Return Nothing
        End Try
        SetHourGlass(False)
        ' A message is shown even when a table came back, and that table is still returned and
        ' used.
        If NullToPrazno(sMessage) <> "" Then WarningMessage(sMessage)
        Return proknjizeno
    End Function

    Private Sub btnKnjizi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKnjizi.Click
        ' Only the order type and the order number are checked here.
        If lueVN.EditValue Is Nothing OrElse txtNalog.Text.Trim = "" Then
            WarningMessage(LR(450, -1) & " / " & LR(489, -1))
            Exit Sub
        End If
        ' If no document matched the chosen IDs, nothing is sent and no message appears.
        If ZaKnjizenje.Rows.Count = 0 Then Exit Sub
        Dim proknjizeno As DataTable = Knjizi()
        If proknjizeno Is Nothing Then Exit Sub
        ' The callback gets the service's returned table, not ZaKnjizenje.
        If SetProknjizenoCallBack IsNot Nothing Then SetProknjizenoCallBack.Invoke(proknjizeno)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
