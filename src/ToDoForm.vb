' Shows the logged-in user's to-do list from the CloudCommon service and adds or deletes entries
' through one save call whose mode is 1 for a new entry and 3 for deletion. Each request builds a
' fresh authenticated client in Klijent and closes it when done. PopulateList moves itself onto
' the UI thread, so other windows may call it from any thread. On close the form clears the global
' fToDo reference if it points to this form.
Imports System.ServiceModel

''' <summary>
''' Lista obaveza (ToDo) prijavljenog korisnika: ToDo_List, novi zapis i brisanje kroz ToDo_Snimi
''' (iNacin 1 novi, 3 brisanje). Drugi prozori osvjezavaju listu kroz PopulateList, i sa drugih niti.
''' </summary>
Public Class ToDoForm

    Private Function Klijent() As CloudCommon.CloudCommonClient
        Dim xws As New CloudCommon.CloudCommonClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        Return xws
    End Function

    Private Function ZaKoga() As String
        ' The user ID as text identifies whose entries are listed and whom a new entry belongs to.
        Return CStr(GetUser.UserID)
    End Function

    Private Sub ToDoForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        PopulateList()
    End Sub

    Private Sub ToDoForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' MainForm opens a new list only while fToDo is Nothing.
        If fToDo Is Me Then fToDo = Nothing
    End Sub

    ''' <summary>Loads the list from the service; called from other forms, also from pool threads.</summary>
    Friend Sub PopulateList()
        ' From another thread the call is queued with BeginInvoke and returns at once; the queued
        ' call then runs on the UI thread, where InvokeRequired is False.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf PopulateList))
            Exit Sub
        End If
        ' Offline, no request is made and the grid keeps what it shows.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Try
            Dim xws = Klijent()
            Dim ds As DataSet = xws.ToDo_List(gFirmaGUID, ZaKoga)
            xws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("ToDoForm-PopulateList", ex.Message)
        End Try
    End Sub

    Private Function Snimi(ByVal ds As DataSet, ByVal iNacin As Short) As Boolean
        Try
            Dim xws = Klijent()
            ' Assigning to the function name sets the result; the Catch returns False instead.
            Snimi = xws.ToDo_Snimi(gFirmaGUID, ds, iNacin)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("ToDoForm-Snimi", ex.Message)
            Return False
        End Try
    End Function

    Friend Function NoviZapis(ByVal Opis As String, ByVal Datum As Date) As Boolean
        Dim dt As New DataTable("ToDo")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("ZaKoga", GetType(String))
        dt.Columns.Add("Datum", GetType(Date))
        dt.Columns.Add("Opis", GetType(String))
        dt.Rows.Add(0, ZaKoga, Datum, Opis)
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return Snimi(ds, 1)
    End Function

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' A blank or whitespace-only description is rejected before any request.
        If NullToPrazno(meOpis.Text).Trim = "" Then
            WarningMessage("Unesite opis.")
            meOpis.Focus()
            Exit Sub
        End If
        ' An empty date becomes today, so the CDate below has a value to convert.
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        If NoviZapis(meOpis.Text, CDate(deDatum.EditValue)) Then
            ' The text is cleared only after a successful save, so a failed save keeps what was
            ' typed.
            meOpis.Text = ""
            PopulateList()
        End If
    End Sub

    Private Sub btnObrisi_Click(sender As Object, e As EventArgs) Handles btnObrisi.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(GView.GetFocusedRowCellValue("Opis")) & "?", "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        ' Clone copies only the schema and ImportRow adds the focused row with its values, so the
        ' deletion sends one row in the list's own shape.
        Dim dt As DataTable = red.Table.Clone
        dt.ImportRow(red)
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        If Snimi(ds, 3) Then PopulateList()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateList()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

End Class
