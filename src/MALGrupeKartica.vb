Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

''' <summary>
''' Grupe potrosackih kartica: lista kroz classEvsazaCardGrupe.PopulateGridGrupeKartica, vrste
''' kartica i popusti izabrane grupe kroz DajGrupuKartica (tabele VrsteKartica i GrupePopusti,
''' izmjenjive u gridovima), snimanje kroz classEvsazaCardGrupe.SnimiGrupu, brisanje kroz
''' classEvsazaCardGrupe.BrisiGrupu, ispis kroz MALGrupeKarticaRPT.
''' </summary>
Public Class MALGrupeKartica
    Private isNew As Boolean = True
    Private myGrupaID As Short = 0
    Private dtVrste As New DataTable("VrsteKartica")
    Private dtPopusti As New DataTable("GrupePopusti")

    Private Sub MALGrupeKartica_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(3319, -1)
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        lblNaziv.Text = LR(336)
        GVVrste.OptionsBehavior.Editable = True
        GVPopusti.OptionsBehavior.Editable = True
        ' A store's card type is added in the grid's new-item row.
        GVVrste.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        PopulateGrid()
        Novi()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim ds As DataSet = classEvsazaCardGrupe.PopulateGridGrupeKartica()
        If ds IsNot Nothing Then GCGrupe.DataSource = ds.Tables(0)
    End Sub

    Private Sub Novi()
        isNew = True
        myGrupaID = 0
        txtNaziv.Text = ""
        ' A new group starts with no store types, in the columns classEvsazaCardVrste reads, and with a discount row of
        ' 0 for each article group (classEvsazaCardPopusti.PopulateGrupeArtikalaZaPopuste; none when there is none).
        dtVrste = dtVrste.Clone
        If dtVrste.Columns.Count = 0 Then
            dtVrste.Columns.Add("MKG_ID", GetType(Short)).DefaultValue = 0
            dtVrste.Columns.Add("MKV_PRODAVNICA", GetType(Short))
            dtVrste.Columns.Add("MKV_VRSTA", GetType(Short))
        End If
        dtPopusti = If(classEvsazaCardPopusti.PopulateGrupeArtikalaZaPopuste(), dtPopusti.Clone)
        dtPopusti.TableName = "GrupePopusti"
        ' Its rows were made before the amounts' columns and their defaults: they start at 0 too.
        For Each r As DataRow In dtPopusti.Rows
            For Each k In {"MKG_ID", "MKA_CASH", "MKA_KARTICA", "MKA_GORNJILIMIT"}
                r(k) = dtPopusti.Columns(k).DefaultValue
            Next
        Next
        GCVrste.DataSource = dtVrste
        GCPopusti.DataSource = dtPopusti
        txtNaziv.Focus()
    End Sub

    ''' <summary>Ucitava izabranu grupu sa vrstama kartica i popustima.</summary>
    Friend Sub LoadGrupa(ByVal GrupaID As Short)
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet
        Try
            ds = ws.DajGrupuKartica(gFirmaGUID, GrupaID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("MALGrupeKartica-LoadGrupa", ex.ToString)
            Exit Sub
        End Try
        If ds Is Nothing OrElse Not ds.Tables.Contains("GrupaKartica") OrElse ds.Tables("GrupaKartica").Rows.Count = 0 Then Exit Sub
        isNew = False
        myGrupaID = CShort(ds.Tables("GrupaKartica").Rows(0)("MKG_ID"))
        txtNaziv.Text = NullToPrazno(ds.Tables("GrupaKartica").Rows(0)("MKG_NAZIV"))
        ' A group kept without types or discounts has none: not the rows of the group shown before.
        dtVrste = If(ds.Tables.Contains("VrsteKartica"), ds.Tables("VrsteKartica").Copy, dtVrste.Clone)
        dtPopusti = If(ds.Tables.Contains("GrupePopusti"), ds.Tables("GrupePopusti").Copy, dtPopusti.Clone)
        GCVrste.DataSource = dtVrste
        GCPopusti.DataSource = dtPopusti
    End Sub

    Friend Function Snimi() As Integer
        If txtNaziv.Text.Trim = "" Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblNaziv.Text)
            Return -1
        End If
        Dim prvaDT As New DataTable("GrupaKartica")
        prvaDT.Columns.Add("MKG_ID", GetType(Short))
        prvaDT.Columns.Add("MKG_NAZIV", GetType(String))
        Dim Grupa As New classEvsazaCardGrupe
        Grupa.mkgID = myGrupaID
        Grupa.mkgNaziv = txtNaziv.Text.Trim
        Dim rez As Integer = Grupa.SnimiGrupu(isNew, prvaDT, dtVrste.Copy, dtPopusti.Copy)
        Grupa.Dispose()
        If rez < 0 Then Return rez
        Sviraj("STAVKA")
        PopulateGrid()
        ' The saved group stays loaded under its id, and focused in the list, so a second save changes it and adds no
        ' other, and delete and print take it.
        If rez > 0 Then LoadGrupa(CShort(rez))
        For i = 0 To GVGrupe.RowCount - 1
            If CInt(GVGrupe.GetDataRow(i)("MKG_ID")) = rez Then GVGrupe.FocusedRowHandle = i
        Next
        Return rez
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GVGrupe.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Red("MKG_NAZIV")), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Return False
        If Not classEvsazaCardGrupe.BrisiGrupu(CInt(Red("MKG_ID"))) Then Return False
        PopulateGrid()
        Novi()
        Return True
    End Function

    Private Sub Printaj()
        Dim Red As DataRow = GVGrupe.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        Dim MyReport As XtraReport = New MALGrupeKarticaRPT(NullToPrazno(Red("MKG_NAZIV")), CInt(Red("MKG_ID")))
        Dim PrintTool As New ReportPrintTool(MyReport, False)
        PrintTool.ShowRibbonPreview()
    End Sub

    Private Sub GVGrupe_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVGrupe.RowClick
        If e.RowHandle < 0 Then Exit Sub
        Dim Red As DataRow = GVGrupe.GetDataRow(e.RowHandle)
        If Red IsNot Nothing Then LoadGrupa(CShort(Red("MKG_ID")))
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

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
