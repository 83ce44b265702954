' Members of ArtikliForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class ArtikliForm

    ' The article kinds as ART_VRSTA and RGVrsta hold them (the codes of their LR captions).
    Private Const artMaterijal As Short = 346
    Private Const artUsluga As Short = 347
    Private Const artPosebneUsluge As Short = 348

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Saves the grid layout to putDoXML and the window's size and place (start position Manual).</summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim UserSettingSize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingSize.SettingName = "Size"
        UserSettingSize.Value1 = Me.ClientSize.Width
        UserSettingSize.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSettingSize, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        Dim UserSettingLocation As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingLocation.SettingName = "Location"
        UserSettingLocation.Value1 = Me.Location.X
        UserSettingLocation.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSettingLocation, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        Dim UserSettingsStartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString())
        UserSettingsStartUp.SettingName = "StartUp"
        UserSettingsStartUp.Value1 = CStr(0)
        UserSettingsStartUp.Value2 = CStr(0)
        GetUser.UserSettings.Save(UserSettingsStartUp, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>Deletes the saved layout and closes the form, so it opens with the default layout next time.</summary>
    Private Sub DeleteUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        File.Delete(putDoXML)
        Me.Close()
    End Sub

    ''' <summary>Fills an MRU box with the values the articles already use in one column, each once, sorted.</summary>
    Private Sub PopulateMRUIzArtikala(ByVal mru As DevExpress.XtraEditors.MRUEdit, ByVal kolona As String)
        mru.Properties.Items.Clear()
        Dim vrijednosti As New SortedSet(Of String)
        For Each r As DataRow In classArtikal.cacheArtikli.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            If NullToPrazno(r(kolona)).Trim <> "" Then vrijednosti.Add(NullToPrazno(r(kolona)).Trim)
        Next
        For Each v As String In vrijednosti
            mru.Properties.Items.Add(v)
        Next
    End Sub

    Private Sub PopulateMRUMarka()
        PopulateMRUIzArtikala(MRUMarka, "ART_MARKA")
    End Sub

    Private Sub PopulateMRURang()
        PopulateMRUIzArtikala(MRURang, "ART_RANG")
    End Sub

    Private Sub PopulateMRUBrend()
        PopulateMRUIzArtikala(mruBrend, "ART_BREND")
    End Sub

    Private Sub PopulateMRUZamjenski()
        PopulateMRUIzArtikala(mruZamjenski, "ART_ZAMJENSKI")
    End Sub

    ''' <summary>
    ''' Shows the customs tariff's name for the code; an unknown code opens the tariff lookup (a
    ''' cancelled lookup clears the code), as KalkulacijeForm does.
    ''' </summary>
    Private Sub txtCarinskaTarifa_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtCarinskaTarifa.LostFocus
        If Not String.IsNullOrEmpty(txtCarinskaTarifa.Text) Then
            Dim cCarinskaTar As New classCarinskeTarife(txtCarinskaTarifa.Text)
            If Not String.IsNullOrEmpty(cCarinskaTar.CT_NAZIV) Then
                lbnCarinskaTarifa.Text = cCarinskaTar.CT_NAZIV
            Else
                Dim BB As New CarinskeTarifeForm()
                BB.PosiljalacVrijednost = txtCarinskaTarifa.Text
                Select Case txtCarinskaTarifa.Text.Substring(0, 1)
                    Case "/"
                        BB.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*"
                        BB.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-"
                        BB.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        BB.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select
                BB.SetTarifeCallBack = AddressOf CarinskaTarifaCallback
                If BB.ShowDialog() <> DialogResult.OK Then
                    txtCarinskaTarifa.Text = String.Empty
                    lbnCarinskaTarifa.Text = String.Empty
                End If
                BB.Close()
                BB.Dispose()
            End If
            cCarinskaTar.Dispose()
        Else
            lbnCarinskaTarifa.Text = String.Empty
        End If
    End Sub

    Private Sub CarinskaTarifaCallback(ByVal str1 As String, ByVal str2 As String, ByVal Iznos As Decimal)
        txtCarinskaTarifa.Text = str1
        lbnCarinskaTarifa.Text = str2
    End Sub

    ''' <summary>The real-estate service groups (grupaReal) in their combo; the index is what is saved.</summary>
    Private Sub PopulateComboGrupeReal()
        ComboGrupaUsluge.Properties.Items.Clear()
        ComboGrupaUsluge.Properties.Items.AddRange(grupaReal)
    End Sub

    ''' <summary>The real-estate service kinds (vrstaUslugeReal) in their combo; the index is what is saved.</summary>
    Private Sub PopulateComboVrsteReal()
        ComboVrstaUslugeReal.Properties.Items.Clear()
        ComboVrstaUslugeReal.Properties.Items.AddRange(vrstaUslugeReal)
    End Sub

    ''' <summary>The OLE DB engines of the import panel (0 ACE 14, 1 ACE 12, 2 Jet 4), ACE 12 chosen.</summary>
    Private Sub PopulateCboACE()
        Dim dt As New DataTable
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(Int16))
        dt.Rows.Add("ACE 14", 0S)
        dt.Rows.Add("ACE 12", 1S)
        dt.Rows.Add("Jet 4", 2S)
        With cboAce.Properties
            .DataSource = dt
            .ValueMember = "VM"
            .DisplayMember = "DM"
            .Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100))
        End With
        cboAce.EditValue = 1S
    End Sub

    ''' <summary>
    ''' The article's documents (CloudSifrarnici2.Artikli_Doc_PopulateDG) in the documents grid;
    ''' bPrazno (a new article) empties it.
    ''' </summary>
    Private Sub Artilkli_Doc_PopulateDG(ByVal bPrazno As Boolean)
        GCDocs.DataSource = Nothing
        If bPrazno Then Exit Sub
        Dim client As CloudSifrarnici2.CloudSifrarnici2Client = KlijentSifrarnici2()
        Dim sMessage As String = ""
        Try
            Dim ds As DataSet = client.Artikli_Doc_PopulateDG(gFirmaGUID, txtSifra.Text, New classArtikal(txtSifra.Text).PLU_Kase, sMessage)
            client.Close()
            If sMessage <> "" Then WarningMessage(sMessage)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCDocs.DataSource = ds.Tables(0)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("ArtikliForm-Artilkli_Doc_PopulateDG", ex.ToString)
        End Try
    End Sub

    Private Shared Function KlijentSifrarnici2() As CloudSifrarnici2.CloudSifrarnici2Client
        Dim client As New CloudSifrarnici2.CloudSifrarnici2Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
        Return client
    End Function

    ''' <summary>
    ''' Loads the article's picture on a background thread (classLoadImage); _retSifra keeps the code
    ''' asked for, so a late answer for another article is not shown.
    ''' </summary>
    Friend Sub RefreshSlikaThreadStart(ByVal Sifra As String)
        _retSifra = Sifra
        imgArtikal.Properties.NullText = "Slika se učitava...Molimo sačekajte..."
        RefreshSlikaThread = New Threading.Thread(AddressOf New classLoadImage(Me, Sifra).RefreshSlika) With {.Name = "SlikaRefesh", .IsBackground = True}
        RefreshSlikaThread.Start()
    End Sub

    ''' <summary>
    ''' The picture from classLoadImage, on the form's thread. Setting it raises ImageChanged, so the
    ''' changed flag is cleared after, or the article would save its picture again.
    ''' </summary>
    Friend Sub RefreshSlikaThreadEnd(ByVal MyMessage As String, ByVal RetSifra As String, ByVal ms As MemoryStream)
        If MyMessage <> "" Then
            MsgBox("ERROR: Load Slika:" & MyMessage)
        ElseIf RetSifra = _retSifra AndAlso ms IsNot Nothing AndAlso ms.Length > 0 Then
            imgArtikal.Image = Image.FromStream(ms)
        End If
        imgArtikal.Properties.NullText = LR(2073, -1)
        If RetSifra = _retSifra Then
            If RefreshSlikaThread.IsAlive Then RefreshSlikaThread.Abort()
            bSlikaPromjenjena = False
        End If
    End Sub

    ''' <summary>The articles without turnover, painted by GView_RowStyle.</summary>
    Private artikliBezPrometa As New HashSet(Of String)

    ''' <summary>
    ''' Marks the articles that have no turnover: CloudRMServisi3.Oboji_BezPrometa lists the codes
    ''' with turnover (RMS_SIFRA; warehouse 0, all of them, as the article list is not one
    ''' warehouse's), every other article of the grid is painted LightSalmon.
    ''' </summary>
    Private Sub Oboji_BezPrometa()
        Dim CloudService As New CloudRMServisi3.CloudRMServisi3Client
        CloudService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudService.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Dim DT As DataTable
        Try
            DT = CloudService.Oboji_BezPrometa(gFirmaGUID, 0).Tables(0)
            CloudService.Close()
        Catch ex As Exception
            CloudService.Abort()
            GlobalServiceMessage("ArtikliForm_ObojiBezPrometa", ex.ToString)
            Exit Sub
        End Try
        Dim sPrometom As New HashSet(Of String)(From r As DataRow In DT.Rows Select NullToPrazno(r("RMS_SIFRA")))
        artikliBezPrometa = New HashSet(Of String)(From r As DataRow In DTArt.Rows Where Not sPrometom.Contains(NullToPrazno(r("ART_SIFRA"))) Select NullToPrazno(r("ART_SIFRA")))
        DT.Dispose()
        GView.RefreshData()
    End Sub

    Private Sub GView_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GView.RowStyle
        If isLoadingBoje OrElse e.RowHandle < 0 Then Exit Sub
        If artikliBezPrometa.Contains(NullToPrazno(GView.GetRowCellValue(e.RowHandle, colART_SIFRA))) Then
            e.Appearance.BackColor = Color.LightSalmon
            e.Appearance.BackColor2 = Color.LightSalmon
        End If
    End Sub

    ''' <summary>Opens the Excel import for articles (RMUpitnaImportExcel, sender tblArtikli).</summary>
    Private Sub Import_Excel_Novi()
        Using eForm As New RMUpitnaImportExcel With {.mySkladiste = 0, .myVS = 0, .myZagID = 0,
                                                     .myKonvencija = "Za definiciju kolona kliknite na ?",
                                                     .myPosiljalac = "tblArtikli"}
            eForm.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            eForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Sends the sheet to CloudSifrarnici2.Artikli_ImportExcel_Novi (Nacin 0 append, 1 update).
    ''' ART_SIFRA is always needed and ART_NAZIV for append, as the import dialog's help says; then
    ''' the article cache and the grid are reloaded.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(ByVal DT As DataTable, ByVal Nacin As String)
        If DT Is Nothing OrElse DT.Rows.Count = 0 OrElse DT.Columns.Count < 2 Then Exit Sub
        For Each kolona As String In If(CShort(Nacin) = 0, {"ART_SIFRA", "ART_NAZIV"}, {"ART_SIFRA"})
            If Not DT.Columns.Contains(kolona) Then
                MsgBox("Ne postoji kolona " & kolona, MsgBoxStyle.Exclamation, "UPOZORENJE")
                Exit Sub
            End If
        Next
        Dim ds As New DataSet("ExportSimple")
        ds.Tables.Add(DT)
        PosaljiArtikliServisu(Function(client) client.Artikli_ImportExcel_Novi(gFirmaGUID, ds, CShort(Nacin)), "ArtikliForm-Import_Excel_Novi")
    End Sub

    ''' <summary>The grid's rows (its filter) with the columns it shows, to Excel (ExportToExcelForm).</summary>
    Private Sub Export_Excel_Novi()
        Dim dt As DataTable = dvMain.ToTable()
        For Each kolona As DevExpress.XtraGrid.Columns.GridColumn In GView.Columns
            If kolona.VisibleIndex < 0 AndAlso dt.Columns.Contains(kolona.FieldName) Then dt.Columns.Remove(kolona.FieldName)
        Next
        dt.AcceptChanges()
        Dim frm As New ExportToExcelForm With {.myFileName = "Export_Artikli", .inDT = dt}
        frm.Show()
    End Sub

    ''' <summary>
    ''' Deactivates the selected articles on the service (CloudSifrarnici2.Artikli_DeaktiviranSelektirane,
    ''' their till PLUs comma-separated, as PomocniDokumentiForm joins PLUs).
    ''' </summary>
    Private Sub DeaktivirajSelektirane()
        Dim plu As New List(Of String)
        For Each h As Integer In GView.GetSelectedRows()
            If h >= 0 Then plu.Add(NullToPrazno(GView.GetRowCellValue(h, colART_POS_PLUKASE)))
        Next
        If plu.Count = 0 Then Exit Sub
        PosaljiArtikliServisu(Function(client) client.Artikli_DeaktiviranSelektirane(gFirmaGUID, String.Join(",", plu)), "ArtikliForm-DeaktivirajSelektirane")
    End Sub

    ''' <summary>
    ''' Runs one change of many articles on CloudSifrarnici2; a message back is shown and nothing
    ''' else happens, an empty one reloads the article cache and the grid.
    ''' </summary>
    Private Sub PosaljiArtikliServisu(ByVal poziv As Func(Of CloudSifrarnici2.CloudSifrarnici2Client, String), ByVal mjesto As String)
        SetHourGlass(True)
        Dim client As CloudSifrarnici2.CloudSifrarnici2Client = KlijentSifrarnici2()
        Dim msg As String
        Try
            msg = poziv(client)
            client.Close()
        Catch ex As Exception
            client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage(mjesto, ex.ToString)
            Exit Sub
        End Try
        If msg <> "" Then
            SetHourGlass(False)
            WarningMessage(msg)
            Exit Sub
        End If
        classArtikal.QueueArtikli(1)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The save's answer (classArtikal.SnimiAsync tells the form on its thread): a message is shown and the article
    ''' cache refreshed; a clean save gives the grid row its till PLU.
    ''' </summary>
    Public Sub SnimiEnd(ByVal Sifra As String, ByVal newPLU As Integer, ByVal sMessage As String)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ErrorMessage(If(IsNumeric(sMessage), LR(CInt(sMessage), -1), sMessage))
            Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 2)
            Exit Sub
        End If
        Dim r As DataRow = DTArt.Rows.Find(Sifra)
        If r Is Nothing OrElse newPLU = -1 Then Exit Sub
        r("ART_POS_PLUKASE") = newPLU
        r.AcceptChanges()
    End Sub

#Region "Handlers"
    ''' <summary>A new article, while it is entered, may not take a code another article already has.</summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        If Not isNew OrElse Not isLockedWindow OrElse txtSifra.Text.Trim = "" Then Exit Sub
        If classArtikal.cacheArtikli IsNot Nothing AndAlso classArtikal.cacheArtikli.Rows.Contains(txtSifra.Text.Trim) Then
            WarningMessage(LR(173, -1))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>The file for the GS (lblCodeImport "0") or DBF ("1") import.</summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Using ofd As New OpenFileDialog With {.Multiselect = False, .Title = "Import"}
            If lblCodeImport.Text = "1" Then ofd.Filter = "DBF Files (*.dbf)|*.dbf"
            If ofd.ShowDialog(Me) = DialogResult.OK Then txtDatoteka.Text = ofd.FileName
        End Using
    End Sub

    Private Sub btnOtkazImport_Click(sender As Object, e As EventArgs) Handles btnOtkazImport.Click
        gcImport.Visible = False
        txtDatoteka.Text = String.Empty
    End Sub

    ''' <summary>Attaches a document to the article (folder Artikli, named by the article's PLU, which Artilkli_Doc_PopulateDG lists by).</summary>
    Private Sub cmd_New_Click(sender As Object, e As EventArgs) Handles cmd_New.Click
        If txtSifra.Text = "" Then Exit Sub
        Dim rez As String = classDocumentManager.Browse(100, New classArtikal(txtSifra.Text).PLU_Kase, txtSifra.Text & " - " & txtNaziv.Text)
        If Not String.IsNullOrWhiteSpace(rez) AndAlso Not rez.StartsWith("ERROR:") Then Artilkli_Doc_PopulateDG(False)
    End Sub

    Private Sub cmd_View_Click(sender As Object, e As EventArgs) Handles cmd_View.Click
        Dim naziv As String = NullToPrazno(GVDocs.GetFocusedRowCellValue(cpd_NAZIV))
        If naziv <> "" Then classDocumentManager.Open("Artikli/" & naziv)
    End Sub

    Private Sub cmd_Delete_Click(sender As Object, e As EventArgs) Handles cmd_Delete.Click
        Dim naziv As String = NullToPrazno(GVDocs.GetFocusedRowCellValue(cpd_NAZIV))
        If naziv = "" Then Exit Sub
        If String.IsNullOrWhiteSpace(classDocumentManager.DeleteDocument("Artikli", naziv)) Then Artilkli_Doc_PopulateDG(False)
    End Sub

    Private Sub GVDocs_KeyDown(sender As Object, e As KeyEventArgs) Handles GVDocs.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                cmd_View_Click(sender, e)
            Case Keys.Delete
                cmd_Delete_Click(sender, e)
        End Select
    End Sub

    Private Sub GVDocs_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVDocs.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then cmd_View_Click(sender, e)
    End Sub

    ''' <summary>The picture from the camera capture, as the price list's picture label takes it (the save scales it).</summary>
    Private Sub lblImgArtikal_Click(sender As Object, e As EventArgs) Handles lblImgArtikal.Click
        Using frm As New CaptureForm
            frm.SetCaptureCallBack = Sub(Slika As Image) If Slika IsNot Nothing Then imgArtikal.Image = Slika
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    ''' <summary>The volume from length x width x height (ArtikliPreracunZapremine) into the volume field.</summary>
    Private Sub lblZapremina_Click(sender As Object, e As EventArgs) Handles lblZapremina.Click
        Using frm As New ArtikliPreracunZapremine
            frm.DecimalCallback = Sub(decValue As Decimal) ceZapremina.EditValue = decValue
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    ''' <summary>The FZO codes and quantities ("code;qty|code;qty") edited in their grid (ArtikliFZOForm).</summary>
    Private Sub txtFZO_DoubleClick(sender As Object, e As EventArgs) Handles txtFZO.DoubleClick
        Using frm As New ArtikliFZOForm With {.MyFZO = txtFZO.Text.Trim}
            frm.MyCallBack = Sub(Napomena As String) txtFZO.Text = Napomena
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' A new article's warehouses: a click on the header of their check column (SKL_AKTIVNO, unsortable, no caption) sets
    ''' every warehouse to the opposite of the first one's, CjenovnikForm's rule for its check column (GCVrati_MouseClick);
    ''' a click on a row changes nothing here. The save registers the article in the checked warehouses.
    ''' </summary>
    Private Sub GCSklad_MouseClick(sender As Object, e As MouseEventArgs) Handles GCSklad.MouseClick
        Dim gV As DevExpress.XtraGrid.Views.Grid.GridView = CType(GCSklad.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gV.CalcHitInfo(New Point(e.X, e.Y))
        If hi.RowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle OrElse hi.Column Is Nothing OrElse gV.RowCount = 0 Then Exit Sub
        If hi.Column.FieldName <> "SKL_AKTIVNO" Then Exit Sub
        Dim prvi As Object = gV.GetRowCellValue(0, hi.Column)
        Dim state As Boolean = Not (prvi IsNot Nothing AndAlso Not IsDBNull(prvi) AndAlso CBool(prvi))
        For i As Integer = 0 To gV.RowCount - 1
            gV.SetRowCellValue(i, hi.Column, state)
        Next
    End Sub
#End Region

End Class
