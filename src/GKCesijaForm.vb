' Keeps a yearly list of cessions in a grid and an edit panel for one cession, all through the
' CloudGK service. Every service call gets a fresh client from Klijent, makes one call and then
' closes it. myID ties the panel to a stored record: focusing a grid row loads that record and
' sets myID, Novi sets it to zero, a save sets it to the returned ID and a successful delete
' resets it. Delete, print and posting do nothing while myID is zero, so a cession must be loaded
' or saved first.
Imports System.ServiceModel

''' <summary>
''' Cesije: lista za godinu (Cesije_Grid), unos i izmjena (Cesije_Load, Cesije_Snimi), brisanje
''' (Cesije_Brisi), stampa (GKCesijeReport, Cesije_Print) i knjizenje na nalog (Cesije_Knjizi).
''' </summary>
Public Class GKCesijaForm

    ''' <summary>
    ''' Zero means the panel holds a cession that has not been saved yet.
    ''' </summary>
    Private myID As Integer

    ''' <summary>
    ''' Builds a new client with the auto-login credentials and the configured "CloudGK" address, so
    ''' each caller gets its own client for its single call.
    ''' </summary>
    Private Function Klijent() As CloudGK.CloudGKClient
        Dim xws As New CloudGK.CloudGKClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return xws
    End Function

    ''' <summary>
    ''' Returns Nothing for a missing row or an absent column, so a field the service did not return
    ''' leaves the form without an exception. A DBNull value is passed through to NullToPrazno or
    ''' NullToNula.
    ''' </summary>
    Private Shared Function Polje(ByVal red As DataRow, ByVal kolona As String) As Object
        If red Is Nothing OrElse Not red.Table.Columns.Contains(kolona) Then Return Nothing
        Return red(kolona)
    End Function

    Private Sub GKCesijaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        seGodina.EditValue = Now.Year
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        deDatNalog.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' The grid is filled on open for the year set just above, the current one.
        PopulateGrid()
    End Sub

    ''' <summary>Loads the year's cessions; year 0 loads all.</summary>
    Friend Sub PopulateGrid()
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            Dim ds As DataSet = xws.Cesije_Grid(gFirmaGUID, CInt(NullToNula(seGodina.EditValue)))
            xws.Close()
            ' If the service returns no table, the grid keeps its earlier data source.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCLista.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKCesijaForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub GVLista_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVLista.FocusedRowChanged
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        Dim id As Integer = CInt(NullToNula(Polje(red, "ID")))
        ' A row without a usable ID is ignored, and the panel keeps its earlier values and myID.
        If id = 0 Then Exit Sub
        Try
            Dim xws = Klijent()
            Dim ds As DataSet = xws.Cesije_Load(gFirmaGUID, id)
            xws.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' myID changes only after a row was actually returned, so a failed or empty load
            ' leaves the earlier record in the panel.
            myID = id
            txtCesus.Text = NullToPrazno(Polje(r, "Cesus"))
            txtCedent.Text = NullToPrazno(Polje(r, "Cedent"))
            txtCesionar.Text = NullToPrazno(Polje(r, "Cesionar"))
            txtBroj.Text = NullToPrazno(Polje(r, "Broj"))
            ' The date is replaced only when the record has one; otherwise the previously shown
            ' date stays.
            If Polje(r, "Datum") IsNot Nothing AndAlso Not IsDBNull(Polje(r, "Datum")) Then deDatum.EditValue = Polje(r, "Datum")
            seIznos.EditValue = NullToNula(Polje(r, "Iznos"))
            seTip.EditValue = NullToNula(Polje(r, "Tip"))
            txtKontoPot.Text = NullToPrazno(Polje(r, "KontoPot"))
            txtKontoObav.Text = NullToPrazno(Polje(r, "KontoObav"))
            txtNapomena.Text = NullToPrazno(Polje(r, "Napomena"))
        Catch ex As Exception
            GlobalServiceMessage("GKCesijaForm-Load", ex.ToString)
        End Try
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' With myID at zero, the next Snimi inserts a new cession instead of overwriting the one
        ' shown before.
        myID = 0
        For Each t As DevExpress.XtraEditors.TextEdit In {txtCesus, txtCedent, txtCesionar, txtBroj, txtKontoPot, txtKontoObav, txtNapomena}
            t.Text = ""
        Next
        seIznos.EditValue = 0D
        seTip.EditValue = 0
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        txtCesus.Focus()
    End Sub

    ''' <summary>Saves the fields as a new cession (ID 0) or over the loaded one; returns the ID.</summary>
    Friend Function Snimi() As Integer
        ' Returns 0 here, which btnSnimi_Click treats as a failed save.
        If txtCesus.Text.Trim = "" OrElse txtCedent.Text.Trim = "" OrElse txtCesionar.Text.Trim = "" Then
            WarningMessage("Unesite cesusa, cedenta i cesionara.")
            Return 0
        End If
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            ' The argument myID = 0 is a Boolean that is True for a new record. For example, after
            ' Novi it passes 0 and True; after loading cession 17 it passes 17 and False.
            Dim id As Integer = xws.Cesije_Snimi(gFirmaGUID, myID, txtCesus.Text.Trim, txtCedent.Text.Trim, txtCesionar.Text.Trim, CDec(NullToNula(seIznos.EditValue)),
                                                 txtBroj.Text.Trim, CDate(deDatum.EditValue), CShort(NullToNula(seTip.EditValue)), txtKontoPot.Text.Trim, txtKontoObav.Text.Trim,
                                                 myID = 0, txtNapomena.Text)
            xws.Close()
            ' Keeping the returned ID means a second save of the same panel passes that ID and
            ' False, so it updates the record instead of inserting it again.
            myID = id
            Return id
        Catch ex As Exception
            GlobalServiceMessage("GKCesijaForm-Snimi", ex.ToString)
            Return 0
        Finally
            SetHourGlass(False)
        End Try
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' Snimi returns 0 on a validation or service failure, so then there is no sound and no
        ' refresh.
        If Snimi() > 0 Then
            Sviraj("SNIMI")
            PopulateGrid()
        End If
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        If myID = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & txtBroj.Text & "?", "", LR(21, -1), False)
        ' ShowYesNo leaves its answer in the global gYesNo, which must be read right after the
        ' dialog.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Try
            Dim xws = Klijent()
            xws.Cesije_Brisi(gFirmaGUID, myID)
            xws.Close()
            ' myID is reset only when the delete succeeded, but the grid is refreshed either way.
            myID = 0
        Catch ex As Exception
            GlobalServiceMessage("GKCesijaForm-Brisi", ex.ToString)
        End Try
        PopulateGrid()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If myID = 0 Then Exit Sub
        ' The report receives only the ID, so it prints the stored record and not unsaved edits in
        ' the panel.
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(New GKCesijeReport(myID), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        If myID = 0 Then Exit Sub
        ' Posting needs the order type, the order number and the order date.
        If txtVN.Text.Trim = "" OrElse txtNalog.Text.Trim = "" OrElse deDatNalog.Text = "" Then
            WarningMessage("Unesite vrstu naloga, broj i datum naloga.")
            Exit Sub
        End If
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            ' The order date is sent as the editor's text, not as a Date. The service returns a
            ' message, and a non-blank message means the posting was not done.
            Dim poruka As String = xws.Cesije_Knjizi(gFirmaGUID, myID, txtVN.Text.Trim, txtNalog.Text.Trim, deDatNalog.Text, txtNapomena.Text)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka) Else Sviraj("SNIMI")
        Catch ex As Exception
            GlobalServiceMessage("GKCesijaForm-Knjizi", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
