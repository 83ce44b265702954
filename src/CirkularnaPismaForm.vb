' Edits circular letters through the CloudAlati service, using one client per request that is
' closed on success and aborted on an exception. The grid lists the letters matching txtTrazi, and
' the focused row's ID drives UcitajPismo, which fetches the full letter into dsPismo and the
' editors. Snimi writes the editors back into that DataSet, or into a freshly built one-row
' DataSet for a new letter, and sends it with isNew. After saving, the grid is reloaded and the
' saved letter refocused. Delete, print and e-mail all act on the focused grid row's ID, not on
' dsPismo.
Imports System.ServiceModel

''' <summary>
''' Cirkularna pisma (CloudAlati): lista pisama po trazenom tekstu (CirPisma_Grid), pismo se ucita
''' (CirPisma_Load), mijenja i snima (CirPisma_Snimi), brise (CirPisma_Brisi), stampa
''' (ALCirPismaReport) i salje e-mailom (CirPisma_Email).
''' </summary>
Public Class CirkularnaPismaForm

    ''' <summary>
    ''' The DataSet last returned by CirPisma_Load; Snimi overwrites four fields of its first row
    ''' and sends the whole set back, so any other columns the service returned go back unchanged.
    ''' </summary>
    Private dsPismo As DataSet
    ''' <summary>
    ''' Set only by btnNovi; UcitajPismo and a successful Snimi clear it, so focusing another row
    ''' abandons an unsaved new letter.
    ''' </summary>
    Private isNew As Boolean

    Private Function Klijent() As CloudAlati.CloudAlatiClient
        Dim ws As New CloudAlati.CloudAlatiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Return ws
    End Function

    Private Sub CirkularnaPismaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        lblBroj.Text = LR(369, -1)
        lblDatum.Text = LR(261, -1)
        lblPredmet.Text = LR(260, -1)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim ws = Klijent()
        Try
            Dim ds As DataSet = ws.CirPisma_Grid(gFirmaGUID, txtTrazi.Text)
            ws.Close()
            ' On failure or an empty result the previous data source stays bound, and the buttons
            ' below follow whatever rows remain.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CirkularnaPismaForm-PopulateGrid", ex.ToString)
        End Try
        Dim ima As Boolean = (GView.RowCount > 0)
        btnBrisi.Enabled = ima
        btnPrintaj.Enabled = ima
        btnEmail.Enabled = ima
        ' With no focused row the ID is 0 and the editors are blanked.
        UcitajPismo(CInt(NullToNula(GView.GetFocusedRowCellValue(colID))))
    End Sub

    ''' <summary>Loads letter ID into the fields (0 gives the empty letter the service hands out for a new one).</summary>
    Friend Sub UcitajPismo(ByVal ID As Integer)
        dsPismo = Nothing
        ' The service is called only for a non-zero ID; for 0, dsPismo stays Nothing and the blank
        ' branch below clears the editors.
        If ID <> 0 Then
            Dim ws = Klijent()
            Try
                dsPismo = ws.CirPisma_Load(gFirmaGUID, ID)
                ws.Close()
            Catch ex As Exception
                ws.Abort()
                GlobalServiceMessage("CirkularnaPismaForm-UcitajPismo", ex.ToString)
            End Try
        End If
        ' Cleared here, so btnNovi must set isNew after calling UcitajPismo(0), as it does.
        isNew = False
        ' A failed load or a result without rows is handled exactly like ID 0.
        If dsPismo Is Nothing OrElse dsPismo.Tables.Count = 0 OrElse dsPismo.Tables(0).Rows.Count = 0 Then
            txtBROJ.Text = ""
            deDATUM.EditValue = Nothing
            txtPREDMET.Text = ""
            meTEKST.Text = ""
            Exit Sub
        End If
        ' Only the first row of the first table is read.
        Dim red As DataRow = dsPismo.Tables(0).Rows(0)
        txtBROJ.Text = NullToPrazno(red("BROJ"))
        deDATUM.EditValue = red("DATUM")
        txtPREDMET.Text = NullToPrazno(red("PREDMET"))
        meTEKST.Text = NullToPrazno(red("TEKST"))
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        UcitajPismo(CInt(NullToNula(GView.GetFocusedRowCellValue(colID))))
    End Sub

    Private Sub btnTrazi_Click(sender As Object, e As EventArgs) Handles btnTrazi.Click
        PopulateGrid()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        UcitajPismo(0)
        isNew = True
        ' A new letter starts dated today.
        deDATUM.EditValue = Today
        txtBROJ.Focus()
    End Sub

    ''' <summary>Sends the fields to CirPisma_Snimi; returns the letter's ID, or 0 when it was not saved.</summary>
    Friend Function Snimi() As Integer
        If txtPREDMET.Text = "" Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblPredmet.Text)
            Return 0
        End If
        Dim ds As DataSet = dsPismo
        ' A new letter, or one whose load failed, gets a new DataSet. For example, after btnNovi
        ' dsPismo is Nothing and isNew is True, so this branch builds the table.
        If isNew OrElse ds Is Nothing OrElse ds.Tables.Count = 0 Then
            ds = New DataSet("DS")
            Dim t As DataTable = ds.Tables.Add("CirkularnoPismo_DT")
            t.Columns.Add("ID", GetType(Integer))
            t.Columns.Add("BROJ", GetType(String))
            t.Columns.Add("DATUM", GetType(Date))
            t.Columns.Add("PREDMET", GetType(String))
            t.Columns.Add("TEKST", GetType(String))
            ' The single value fills the first column, so the new row has ID -1 and nulls
            ' elsewhere until filled below.
            t.Rows.Add(-1)
        End If
        Dim red As DataRow = ds.Tables(0).Rows(0)
        red("BROJ") = txtBROJ.Text
        ' An empty date editor is saved as today.
        red("DATUM") = If(deDATUM.Text = "", CObj(Today), deDATUM.EditValue)
        red("PREDMET") = txtPREDMET.Text
        red("TEKST") = meTEKST.Text

        Dim ws = Klijent()
        Dim sMessage As String = ""
        Dim id As Integer = 0
        Try
            ' sMessage is filled by the service; a non-empty value means the letter was refused.
            id = ws.CirPisma_Snimi(gFirmaGUID, ds, isNew, sMessage)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CirkularnaPismaForm-Snimi", ex.ToString)
            Return 0
        End Try
        ' A refusal returns 0 and keeps isNew, so a retry is sent as a new letter again.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Return 0
        End If
        isNew = False
        PopulateGrid()
        ' The saved letter is refocused by ID; that fires FocusedRowChanged, which reloads it from
        ' the service.
        Dim h As Integer = GView.LocateByValue(0, colID, id)
        If h >= 0 Then GView.FocusedRowHandle = h
        Return id
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() <> 0 Then Sviraj("SNIMI")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        ' Uses the focused grid row rather than dsPismo; 0 means there is no row.
        Dim id As Integer = CInt(NullToNula(GView.GetFocusedRowCellValue(colID)))
        If id = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(GView.GetFocusedRowCellValue(colBROJ)), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim ws = Klijent()
        Try
            ' The service's result is not read, and the grid is reloaded regardless.
            ws.CirPisma_Brisi(gFirmaGUID, id)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CirkularnaPismaForm-Brisi", ex.ToString)
        End Try
        PopulateGrid()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim id As Integer = CInt(NullToNula(GView.GetFocusedRowCellValue(colID)))
        If id = 0 Then Exit Sub
        ' The report receives only the letter's ID and is shown in a ribbon preview.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New ALCirPismaReport(id)
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
        myPrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        Dim id As Integer = CInt(NullToNula(GView.GetFocusedRowCellValue(colID)))
        If id = 0 Then Exit Sub
        Dim ws = Klijent()
        Try
            ws.CirPisma_Email(gFirmaGUID, id)
            ws.Close()
            ' Confirmed only when the service call returned without throwing.
            InfoMessage("E-mail: " & NullToPrazno(GView.GetFocusedRowCellValue(colPREDMET)))
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CirkularnaPismaForm-Email", ex.ToString)
        End Try
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
