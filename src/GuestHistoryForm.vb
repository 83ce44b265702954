' Shows guests in one grid and, for the focused guest, their history in a second grid, with both
' datasets fetched from the CloudHotel web service. On load it fetches guests, restores any saved
' grid layout and window geometry, fills the options combo, clears IsLoading and loads history for
' the focused row. After that, each focus change reloads history. The options combo saves or
' deletes the saved settings, and the print button previews the history grid with a header naming
' the focused guest. IsLoading keeps the event handlers idle while the form is being set up.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

Public Class GuestHistoryForm

#Region " Deklaracije "

    Friend myPosiljalac As String = ""
    Friend myPartner As String = ""

    ''' <summary>
    ''' This is one fixed file per Windows profile. Its presence also decides whether
    ''' LoadUserSettings restores the window geometry.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_GuestHistoryForm_GV.xml"
    ''' <summary>
    ''' Starts True so that combo and focus events raised while binding during load neither save
    ''' settings nor call the service.
    ''' </summary>
    Private IsLoading As Boolean = True

    Dim dsGost As New DataSet
    Dim dvManagerGost As DataViewManager
    Dim dvGost As DataView

    Dim dsHistory As New DataSet
    Dim dvManagerHistory As DataViewManager
    Dim dvHistory As DataView

#End Region

#Region " Metode forme "

    Private Sub GuestHistoryForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        IsLoading = True
        Resursi()
        PopulateGCGosti()
        LoadUserSettings()
        PopulateComboOpcije()
        IsLoading = False
        ' Called directly because IsLoading was still True when GCGosti was bound, so no focus
        ' event loaded history then.
        PopulateCGHisory()

        If myPartner <> "" Then
            Dim RowHandle As Integer = 0
            ' LocateByValue searches from row handle 0 and returns Int32.MinValue when nothing
            ' matches. For example, an unknown partner code gives MinValue, so focus falls back to
            ' row 0.
            RowHandle = GridView1.LocateByValue(0, col_P_SIFRA, myPartner)
            If RowHandle = Int32.MinValue Then RowHandle = 0
            GridView1.SelectRow(RowHandle)
            ' IsLoading is False by now, so a focus change here raises FocusedRowChanged and
            ' reloads history for the located partner.
            GridView1.FocusedRowHandle = RowHandle
        End If

    End Sub

    Private Sub Resursi()

        Me.Text = LR(1670, -1) + " - " + gHotel_ObjekatNaziv
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)

        'GridView1
        col_P_SIFRA.Caption = LR(181, -1)
        col_P_NAZIV.Caption = LR(336, -1)
        'GView
        col_POSS_ID.Caption = LR(369, -1)
        col_POSS_ODBOR.Caption = LR(568, -1)
        col_POSS_DOBOR.Caption = LR(569, -1)
        col_SOB_BROJ.Caption = LR(2694, -1)
        col_SOB_TIPID.Caption = LR(2695, -1)
        col_SOB_KATEGORIJAID.Caption = LR(1125, -1)
        col_ART_SIFRA.Caption = LR(347, -1)
        col_ART_NAZIV.Caption = LR(336, -1)
        col_POSS_CIJENA.Caption = LR(922, -1)

    End Sub

    Private Sub ButtonsEnabled()
    End Sub

#End Region

#Region " GridControl-GView "

    Private Sub PopulateGCGosti()

        ' Credentials and endpoint are set on every new client. A successful call closes it, and
        ' any exception aborts it instead. On failure the method exits and leaves the previous
        ' dsGost and grid binding in place.
        Dim WS As New CloudHotel.CloudHotelClient

        WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            dsGost = WS.Historija_PopulateGCGosti(gFirmaGUID)
            WS.Close()
        Catch ex As System.Net.WebException
            WS.Abort()
            GlobalServiceMessage("GuestHistoryForm-PopulateGCGosti", ex.ToString)
            Exit Sub
        Catch ex As System.Exception
            WS.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        dvManagerGost = New DataViewManager(dsGost)
        ' Only the first table of the returned DataSet is shown, so the service result must
        ' contain at least one table.
        dvGost = dvManagerGost.CreateDataView(dsGost.Tables(0))
        GCGosti.DataSource = dvGost

    End Sub

    Private Sub PopulateCGHisory()

        Dim View As ColumnView = CType(GCGosti.FocusedView, ColumnView)
        Dim P_SIFRA As String = View.GetRowCellValue(View.FocusedRowHandle, col_P_SIFRA)
        ' The bound view shares this dataset, so clearing it empties the history grid at once. If
        ' the reload then fails, the grid stays empty instead of showing the previous guest's
        ' stays.
        dsHistory.Clear()

        Dim WS As New CloudHotel.CloudHotelClient

        WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' On any exception the client is aborted and the method exits before rebinding.
            dsHistory = WS.Historija_PopulateCGHistory(gFirmaGUID, gHotel_ObjekatID, P_SIFRA)
            WS.Close()
        Catch ex As System.Net.WebException
            WS.Abort()
            GlobalServiceMessage("GuestHistoryForm-PopulateCGHisory", ex.ToString)
            Exit Sub
        Catch ex As System.Exception
            WS.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        dvManagerHistory = New DataViewManager(dsHistory)
        dvHistory = dvManagerHistory.CreateDataView(dsHistory.Tables(0))
        GCHistory.DataSource = dvHistory

        ButtonsEnabled()

    End Sub

    Private Sub PopulateComboOpcije()

        ' Option ID 0 saves settings and ID 1 deletes them. The change handler compares the IDs as
        ' the strings "0" and "1".
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim NewRow As DataRow = dtOpcije.NewRow()
        NewRow("ID") = 0
        NewRow("Naziv") = LR(61, -1)
        dtOpcije.Rows.Add(NewRow)

        NewRow = dtOpcije.NewRow()
        NewRow("ID") = 1
        NewRow("Naziv") = LR(62, -1)
        dtOpcije.Rows.Add(NewRow)

        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim icOpcije As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(icOpcije)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If Not IsLoading Then
            Dim o As Object
            o = cboOpcije.EditValue
            If Not o Is Nothing Then
                Select Case o.ToString
                    Case "0" 'Snimi postavke
                        SaveUserSettings()
                    Case "1" 'Obriši postavke
                        DeleteUserSettings()
                End Select
                ' Resetting to Nothing lets the same option be picked again. The EditValueChanged
                ' this raises is ignored by the Nothing check.
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Not IsLoading Then
            PopulateCGHisory()
        End If
    End Sub

    Private Sub LoadUserSettings()

        If File.Exists(putDoXML) Then
            ' Forces the history grid to build its columns first, so that the restored XML layout
            ' has columns to apply to.
            GCHistory.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' Settings are keyed "UserID|FormName|Name". A missing key or any other failure is
            ' swallowed and leaves whatever geometry the form already has.
            Try
                Me.StartPosition = GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, _
                                     GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, _
                                            GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As System.Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes the grid layout XML, then three keyed settings: Size, Location and StartUp.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        'Snimi Veličinu
        Dim US As New classUserSettings(GetUser().UserID, Me.Name.ToString)
        US.SettingName = "Size"
        US.Value1 = Me.ClientSize.Width
        US.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|Size")

        'Snimi Poziciju
        US = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        US.SettingName = "Location"
        US.Value1 = Me.Location.X
        US.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|Location")

        'Snimi StartUp
        US = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        US.SettingName = "StartUp"
        ' StartUp is saved as 0, which is FormStartPosition.Manual. When LoadUserSettings assigns
        ' it to StartPosition, the saved Location is used as given.
        US.Value1 = 0
        US.Value2 = 0
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()

        ' Only the layout file is removed, and the keyed settings stay stored. Because
        ' LoadUserSettings checks for this file, the next opening uses default geometry and
        ' layout. If no file exists, nothing happens and the form stays open.
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

#End Region

#Region " Metode Buton-a "

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub Printaj()

        Dim firma As String = "Line.System - " + GetFirma().FirmaIme
        Dim naslov As String
        Dim notes As String = ""
        Dim extra As String = My.Application.Info.Copyright
        Dim page As String = "[Page # of Pages #]"
        Dim userName As String = GetUser().Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "

        ' The title appends the focused guest's name to the form caption, so printing depends on a
        ' guest row having focus.
        Dim vievFocused As ColumnView = CType(GCGosti.FocusedView, ColumnView)
        Dim P_NAZIV As String = vievFocused.GetRowCellValue(vievFocused.FocusedRowHandle, col_P_NAZIV)
        naslov = Me.Text + " - " + P_NAZIV

        ' An empty Prezime yields no initial. Now() is appended as text in the current
        ' culture's date format.
        If GetFirma().DatumNaDokumentima = True Then
            userName = GetUser().Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now()
        Else
            userName = GetUser().Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If


        ' The three strings fill the left, centre and right header and footer slots. The page text
        ' is a DevExpress pattern that is replaced with "page of pages" numbers.
        Dim PageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Both collections are cleared first because AddRange appends, and repeated prints would
        ' otherwise stack old entries.
        PageHF.Header.Content.Clear()
        PageHF.Footer.Content.Clear()
        PageHF.Header.Content.AddRange(New String() {firma, naslov, notes})
        PageHF.Footer.Content.AddRange(New String() {extra, page, userName})
        ' The document is rebuilt on every print, so the preview reflects the history currently
        ' loaded in the grid.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

#End Region

End Class
