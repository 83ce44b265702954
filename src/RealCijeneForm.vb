' Edits prices per object and consumption type in an editable grid backed by the CloudReal
' service. The focused row of the object grid (its OB_ID) and the type chosen in cboTip form the
' filter for each reload through PopulateGrid, which replaces dtMain. Novi adds local rows stamped
' with that object and type. Snimi sends only added or changed rows, one call each, and then
' reloads. Brisi drops an unsaved row locally or deletes a saved one by the ID in its first
' column, and every service call opens its own client from Klijent and closes it afterwards.
Imports System.ServiceModel

''' <summary>
''' Cijene individualne potrosnje po objektu i vrsti troska (IndividualnaPotrosnjaForm.TipPotrosnje),
''' izmjenjive u gridu: lista kroz Cijene_PopulateGrid, novi i izmijenjeni redovi kroz Cijene_Snimi,
''' brisanje izabranog kroz Cijene_Brisi (prva kolona je ID cijene).
''' </summary>
Public Class RealCijeneForm
    ''' <summary>
    ''' Table bound to GControl and shared by Novi, Snimi and Brisi; it stays Nothing until a load
    ''' returns a table, so Novi and Snimi do nothing before that.
    ''' </summary>
    Private dtMain As DataTable

    ''' <summary>
    ''' Builds a new client for each call with the global auto-login credentials and the CloudReal
    ''' address from Get_BL_Service_URI; the callers close it after their single call.
    ''' </summary>
    Private Function Klijent() As CloudRealEstate.CloudRealClient
        Dim xws As New CloudRealEstate.CloudRealClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Return xws
    End Function

    Private Sub RealCijeneForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        GView.OptionsBehavior.Editable = True
        Dim dt As New DataTable("Tip")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Naziv", GetType(String))
        ' One lookup row per enum member: ID is its numeric value and Naziv its member name, so
        ' the combo shows names and hands back the number that PopulateGrid and Novi send.
        For Each t As IndividualnaPotrosnjaForm.TipPotrosnje In [Enum].GetValues(GetType(IndividualnaPotrosnjaForm.TipPotrosnje))
            dt.Rows.Add(CInt(t), t.ToString)
        Next
        cboTip.Properties.DataSource = dt
        cboTip.Properties.ValueMember = "ID"
        cboTip.Properties.DisplayMember = "Naziv"
        ' Selects the type whose value is 0; a change of type reloads the list only while the form
        ' is visible, so the first load comes from the explicit PopulateGrid below, after the
        ' object list is bound.
        cboTip.EditValue = 0
        Dim dsObjekti As DataSet = classRealObjekti.PopulateGrid("")
        If dsObjekti IsNot Nothing AndAlso dsObjekti.Tables.Count > 0 Then GCObjekti.DataSource = dsObjekti.Tables(0)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Gives an empty string when no object row is focused; PopulateGrid uses it as the object
    ''' filter and Novi as the owner of new rows.
    ''' </summary>
    Private Function ObjekatID() As String
        Dim Red As DataRow = GVObjekti.GetFocusedDataRow
        If Red Is Nothing Then Return ""
        Return NullToPrazno(Red("OB_ID"))
    End Function

    Friend Sub PopulateGrid()
        Dim sMessage As String = ""
        Dim ds As DataSet
        Try
            Dim xws = Klijent()
            ' The filter is the focused object and the selected type, with 0 sent when the combo
            ' is empty.
            ds = xws.Cijene_PopulateGrid(gFirmaGUID, ObjekatID, CInt(NullToNula(cboTip.EditValue)), gLanguage, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealCijeneForm-PopulateGrid", ex.ToString)
            ' When the call fails, the grid and dtMain keep their previous contents.
            Exit Sub
        End Try
        ' A service warning is shown, but any table returned with it is still bound.
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            dtMain = ds.Tables(0)
            GControl.DataSource = dtMain
        End If
    End Sub

    Private Sub Novi()
        If dtMain Is Nothing Then Exit Sub
        Dim Red As DataRow = dtMain.NewRow
        ' Nova cijena pripada objektu i vrsti troska koje ekran pokazuje (lista ih cita po njima).
        If dtMain.Columns.Contains("ObjekatID") Then Red("ObjekatID") = ObjekatID()
        ' The column checks let the row be added even when the returned table lacks these columns.
        If dtMain.Columns.Contains("TipTrosenja") Then Red("TipTrosenja") = CInt(NullToNula(cboTip.EditValue))
        dtMain.Rows.Add(Red)
        ' Focuses the last grid row so that the added row can be edited straight away in an
        ' unsorted grid.
        GView.FocusedRowHandle = GView.RowCount - 1
    End Sub

    ''' <summary>Snima nove i izmijenjene cijene; vraca broj snimljenih.</summary>
    Friend Function Snimi() As Integer
        If dtMain Is Nothing Then Return 0
        Dim Snimljeno As Integer = 0
        ' Picks only new rows and the current values of edited rows; unchanged and deleted rows
        ' are not sent.
        For Each Red As DataRow In dtMain.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            Dim sMessage As String = ""
            Try
                Dim xws = Klijent()
                ' Each row goes in its own call; the flag tells the service to insert the row when
                ' it is Added and to update it otherwise.
                xws.Cijene_Snimi(gFirmaGUID, Drow_DS(Red), Red.RowState = DataRowState.Added, sMessage)
                xws.Close()
            Catch ex As Exception
                GlobalServiceMessage("RealCijeneForm-Snimi", ex.ToString)
                ' Stops at the first exception or warning, and rows sent before it stay counted;
                ' for example, three pending rows with the second one refused give Snimljeno 1.
                Exit For
            End Try
            If sMessage <> "" Then
                WarningMessage(sMessage)
                Exit For
            End If
            Snimljeno += 1
        Next
        If Snimljeno > 0 Then
            Sviraj("STAVKA")
            ' The reload replaces dtMain with the service's rows, so pending rows after a failed
            ' one are no longer shown.
            PopulateGrid()
        End If
        Return Snimljeno
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ' A row that was never saved has no server record, so it is only removed locally, without
        ' a confirmation.
        If Red.RowState = DataRowState.Added Then
            dtMain.Rows.Remove(Red)
            Return True
        End If
        ' The first column holds the price ID, which is shown in the confirmation and sent to
        ' Cijene_Brisi.
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Red(0)), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = xws.Cijene_Brisi(gFirmaGUID, CInt(Red(0)))
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealCijeneForm-Brisi", ex.ToString)
            Return False
        End Try
        ' A non-empty reply is the service's refusal text; the grid is reloaded only on success.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Return True
    End Function

    Private Sub GVObjekti_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVObjekti.FocusedRowChanged
        PopulateGrid()
    End Sub

    Private Sub cboTip_EditValueChanged(sender As Object, e As EventArgs) Handles cboTip.EditValueChanged
        If Me.Visible Then PopulateGrid()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
