' Each service call here builds its own client through Klijent and closes it once the call
' returns. Load fills the type and category lookups and the room grid, then clears the editor for
' a new room. A row click copies that room into the editor and sets isNew and mySobaID, which
' Snimi sends along with the fields. A successful save or delete reloads the grid and clears the
' editor again.
Imports System.ServiceModel

''' <summary>
''' Sobe hotelskog objekta gHotel_ObjekatID: lista kroz Sobe_PopulateGrid, izbor tipa i kategorije
''' iz TipoviSoba_PopulateGrid i KategorijeSoba_PopulateGrid, novi i izmjena kroz Sobe_Snimi,
''' brisanje kroz Sobe_Brisi.
''' </summary>
Public Class SobeForm
    ''' <summary>
    ''' True while the editor holds a new room. Novi sets it, Izmjeni clears it, and Snimi passes it
    ''' to Sobe_Snimi.
    ''' </summary>
    Private isNew As Boolean = True
    ''' <summary>
    ''' Key of the room in the editor, or 0 for a new one. It is sent to Sobe_Snimi alongside isNew.
    ''' </summary>
    Private mySobaID As Integer = 0
    Private dsMain As New DataSet

    ''' <summary>
    ''' Builds a fresh client with the auto-login credentials and the CloudHotel address from
    ''' Get_BL_Service_URI. The caller closes it.
    ''' </summary>
    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub SobeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(148) & " - Sobe (Front Desk:" & gHotel_ObjekatID & ")"
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        lblTip.Text = LR(2695, -1)
        lblKat.Text = LR(1125, -1)
        chkAktivno.Text = LR(1920)
        PopulateCBO()
        PopulateGrid()
        Novi()
        SetHourGlass(False)
    End Sub

    ''' <summary>Tipovi i kategorije soba: prva kolona je sifra, druga naziv.</summary>
    Private Sub PopulateCBO()
        Try
            Dim xws = Klijent()
            ' Both lookups come over one client, which is closed before either combo is bound.
            Dim dsTip As DataSet = xws.TipoviSoba_PopulateGrid(gFirmaGUID)
            Dim dsKat As DataSet = xws.KategorijeSoba_PopulateGrid(gFirmaGUID)
            xws.Close()
            NapuniCBO(cboTip, dsTip)
            NapuniCBO(cboKat, dsKat)
        Catch ex As Exception
            ' A failing service call is reported here, before either combo is rebound.
            GlobalServiceMessage("SobeForm-PopulateCBO", ex.ToString)
        End Try
    End Sub

    Private Shared Sub NapuniCBO(ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal ds As DataSet)
        ' A missing dataset, or a first table with no columns, leaves the combo as it was.
        If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Columns.Count = 0 Then Exit Sub
        Dim dt As DataTable = ds.Tables(0)
        cbo.Properties.DataSource = dt
        cbo.Properties.ValueMember = dt.Columns(0).ColumnName
        ' The value is the first column and the display is the second. Math.Min falls back to the
        ' first column when there is only one: with one column the index is Min(1, 0) = 0.
        cbo.Properties.DisplayMember = dt.Columns(Math.Min(1, dt.Columns.Count - 1)).ColumnName
    End Sub

    Friend Sub PopulateGrid()
        Try
            Dim xws = Klijent()
            dsMain = xws.Sobe_PopulateGrid(gFirmaGUID, gHotel_ObjekatID)
            xws.Close()
        Catch ex As Exception
            ' On failure dsMain keeps the previous result and the grid keeps its previous source.
            GlobalServiceMessage("SobeForm-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        ' A result of Nothing, or one with no tables, leaves the grid bound as before.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    ''' <summary>Vrijednost prve postojece kolone reda od navedenih imena.</summary>
    Private Shared Function Polje(ByVal Red As DataRow, ByVal ParamArray Imena() As String) As Object
        ' Names are tried in order, so the SOB_ column wins when both exist. The result is Nothing
        ' when none is present.
        For Each Ime As String In Imena
            If Red.Table.Columns.Contains(Ime) Then Return Red(Ime)
        Next
        Return Nothing
    End Function

    Private Sub Novi()
        isNew = True
        mySobaID = 0
        txtBroj.Text = ""
        cboTip.EditValue = Nothing
        cboKat.EditValue = Nothing
        ' A new room starts with capacity 1, Pomocni and Etaza at 0, and marked active.
        seKapacitet.EditValue = 1
        sePomocni.EditValue = 0
        seEtaza.EditValue = 0
        chkAktivno.Checked = True
        txtBroj.Focus()
    End Sub

    Private Sub Izmjeni()
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        isNew = False
        ' The key comes from SOB_ID or ID, so a later Snimi updates this room.
        mySobaID = CInt(NullToNula(Polje(Red, "SOB_ID", "ID")))
        txtBroj.Text = NullToPrazno(Polje(Red, "SOB_BROJ", "Broj"))
        ' The raw column value is set, and the combo shows a name only when that value equals an
        ' entry of the lookup's first column.
        cboTip.EditValue = Polje(Red, "SOB_TIPID", "Tip")
        cboKat.EditValue = Polje(Red, "SOB_KATEGORIJAID", "Kat")
        seKapacitet.EditValue = NullToNula(Polje(Red, "SOB_KAPACITET", "Kapacitet"))
        sePomocni.EditValue = NullToNula(Polje(Red, "SOB_POMOCNI", "Pomocni"))
        seEtaza.EditValue = NullToNula(Polje(Red, "SOB_ETAZA", "Etaza"))
        chkAktivno.Checked = (NullToNula(Polje(Red, "SOB_AKTIVNO", "Aktivno")) <> 0)
    End Sub

    Friend Function Snimi() As Boolean
        ' Number, type and category are required, and the warning lists those three labels.
        If txtBroj.Text.Trim = "" OrElse NullToPrazno(cboTip.EditValue) = "" OrElse NullToPrazno(cboKat.EditValue) = "" Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblBroj.Text & vbCrLf & " - " & lblTip.Text & vbCrLf & " - " & lblKat.Text)
            Return False
        End If
        Dim sMessage As String = ""
        Dim ID As Integer
        Try
            Dim xws = Klijent()
            ' sMessage is filled by the service, and active is sent as 1 or 0.
            ID = xws.Sobe_Snimi(gFirmaGUID, isNew, gHotel_ObjekatID, mySobaID, txtBroj.Text.Trim, NullToPrazno(cboTip.EditValue), NullToPrazno(cboKat.EditValue),
                                CInt(NullToNula(seKapacitet.EditValue)), CInt(NullToNula(sePomocni.EditValue)), CInt(NullToNula(seEtaza.EditValue)), CShort(If(chkAktivno.Checked, 1, 0)), sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SobeForm-Snimi", ex.ToString)
            Return False
        End Try
        ' A nonempty message means the save was refused, and the editor keeps its values for
        ' correction.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Return False
        End If
        Sviraj("STAVKA")
        PopulateGrid()
        Novi()
        Return True
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        Dim ID As Integer = CInt(NullToNula(Polje(Red, "SOB_ID", "ID")))
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Polje(Red, "SOB_BROJ", "Broj")), "", LR(21, -1), False)
        ' Only an explicit NO stops the delete; any other answer continues.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = xws.Sobe_Brisi(gFirmaGUID, ID)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SobeForm-Brisi", ex.ToString)
            Return False
        End Try
        ' A nonempty reply is the service's refusal, and the grid is then not reloaded.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Novi()
        Return True
    End Function

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Negative handles, such as group rows, are skipped. A single click on a data row loads
        ' it.
        If e.RowHandle >= 0 Then Izmjeni()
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
