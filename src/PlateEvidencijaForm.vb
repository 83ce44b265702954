' Runs a form with three filter lists (periods keyed by year, month and part, departments, and
' employees) and a records grid whose contents the server returns for the focused period,
' department and employee. Every list is filled from the SolreRel service through a fresh client
' that is closed on success and aborted on any exception. The isLoading flag is raised while lists
' are rebound, so focus-change handlers do not start extra reloads. Edits are made in a separate
' PlateEvidencijaSingle form, which calls back into this form to patch the grid or reload
' everything. The lookup combo works as a command menu, and several popup items open report
' previews for the focused period.
Imports System.ComponentModel
Imports Line_DataLayer.DataLayer
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports System.ServiceModel
Imports DevExpress.XtraBars
Public Class PlateEvidencijaForm
    ''' <summary>
    ''' Starts True so that focus and check events raised while the designer and the first load bind
    ''' data are ignored. Handlers compare it before reloading, and every block that rebinds several
    ''' lists sets it to True and then back to False.
    ''' </summary>
    Dim isLoading As Boolean = True
    ''' <summary>
    ''' Order matters here. PopulateGridZaposleni creates dvZap and calls FilterZaposleni, which
    ''' already calls PopulateGRID. As a result the records grid is fetched twice on load: once
    ''' through the filter and once at the end.
    ''' </summary>
    Private Sub PlateEvidencijaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateComboOpcije()
        PopulateGridPeriod()
        PopulateGridOdjel()
        PopulateGridZaposleni()
        PopulateGRID()
        isLoading = False
    End Sub

    ''' <summary>
    ''' LoadUserSettings runs here, before the Load event. The saved grid layout and form bounds are
    ''' applied before any data is bound.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        LoadUserSettings()
    End Sub
    Private Sub PlateEvidencijaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(160204)
        ' Cancelling stops the default help behaviour after the help topic has been opened.
        e.Cancel = True
    End Sub
    Private Sub Resursi()
        Me.Text = LR(2967, -1)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrint.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colEV_GODINA.Caption = LR(853, -1)
        colEV_MJESEC.Caption = LR(813, -1)
        colMjesec.Caption = LR(813, -1)
        colEV_DIO.Caption = LR(814, -1)
        colP_ODJEL.Caption = LR(297, -1)
        colP_SIFRA.Caption = LR(181, -1)
        colP_NAZIV.Caption = LR(256, -1)

        ' Captions ending in "#" mark the id columns that sit beside the matching display-name
        ' columns, such as kolRadnik next to kolEV_RADNIKID.
        kolEV_ID.Caption = "ID"
        kolEV_GODINA.Caption = LR(853, -1)
        kolEV_MJESEC.Caption = LR(813, -1) & "#"
        kolMjesec.Caption = LR(813, -1)
        kolEV_DIO.Caption = LR(814, -1)
        kolEV_RADNIKID.Caption = LR(256, -1) & "#"
        kolRadnik.Caption = LR(256, -1)
        kolEV_VRSTARADAID.Caption = LR(1364, -1) & "#"
        kolVrstaRada.Caption = LR(1364, -1)
        kolEV_SATI.Caption = LR(825, -1)
        kolEV_PRIJAVIO.Caption = LR(1226, -1) & "#"
        kolPrijavio.Caption = LR(1226, -1)
        kolEV_VERIFICIRAO.Caption = LR(1693, -1) & "#"
        kolVerificirao.Caption = LR(1693, -1)
        kolEV_DATUM.Caption = LR(261, -1)
        kolEV_NAPOMENA.Caption = LR(290, -1)
        kolOdjel.Caption = LR(297, -1)

        popTimeSheet.Caption = LR(2967, -1)
        popTimeSheetVrijeme.Caption = LR(2967, -1) & " (08:00 - 16:00)"
        popTimeSheetVrijeme917.Caption = LR(2967, -1) & " (09:00 - 17:00)"
        popTimeSheetVrijeme715.Caption = LR(2967, -1) & " (07:00 - 15:00)"
        BarButtonItem1.Caption = LR(2967, -1) & " (08:00 - 16:30)"
        BarButtonItem2.Caption = LR(2967, -1) & " (09:00 - 17:30)"
        popRekapSin.Caption = LR(505, -1) & " - " & LR(565, -1)
        popRekapAna.Caption = LR(505, -1) & " - " & LR(566, -1)

        popEvidencijaNova.Caption = LR(2967, -1) & " Nova"
        popEvidencijaNova816.Caption = LR(2967, -1) & " Nova 08:00 - 16:00"
        popEvidencijaNova917.Caption = LR(2967, -1) & " Nova 09:00 - 17:00"
        popEvidencijaNova715.Caption = LR(2967, -1) & " Nova 07:00 - 15:00"
        popEvidencijaNova81630.Caption = LR(2967, -1) & " Nova 08:00 - 16:30"
        popEvidencijaNova91730.Caption = LR(2967, -1) & " Nova 09:00 - 17:30"
        popEvidencijaIzdvojena.Caption = LR(2967, -1) & " Izdvojena"

        cePrikaziSveZaposlene.Text = "Prikaži Sve Zaposlene"

    End Sub
    ''' <summary>
    ''' Binds the period list. If the service reports an error or throws, the method returns early
    ''' and the previous DataSource stays in place.
    ''' </summary>
    Private Sub PopulateGridPeriod()
        Dim dtPeriod As New DataTable
        Dim s_Error As String = ""
        Dim clPlateClnt = New SolreRel.SolreRelClient
        clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
        clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        ' Close is used only after a successful call. A faulted WCF channel cannot be closed
        ' cleanly, so the Catch branch uses Abort instead.
        Try
            dtPeriod = clPlateClnt.Evidencija_PopulatePeriod(gFirmaGUID, gLanguage, s_Error).Tables(0)
            clPlateClnt.Close()
            ' A non-empty s_Error after the call means the server refused the request. A warning
            ' is shown and nothing is bound.
            If s_Error <> "" Then
                WarningMessage(s_Error)
                Exit Sub
            End If
        Catch ex As Exception
            clPlateClnt.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_PopulateGridPeriod", ex.ToString)
            Exit Sub
        End Try
        gcPeriod.DataSource = dtPeriod
        dtPeriod.Dispose()

    End Sub
    ''' <summary>
    ''' Fetches the departments the current user may see; the user's Pravo2 value for the current
    ''' firm is passed through to the service.
    ''' </summary>
    Private Sub PopulateGridOdjel()
        Dim dtOdjel As New DataTable
        Dim s_Error As String = ""
        Dim clPlateClnt = New SolreRel.SolreRelClient
        clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
        clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            dtOdjel = clPlateClnt.Evidencija_PopulateOdjel(gFirmaGUID, gLanguage, GetUser.UserRights.Item(gFirmaGUID).Pravo2, s_Error).Tables(0)
            clPlateClnt.Close()
            If s_Error <> "" Then
                WarningMessage(s_Error)
                Exit Sub
            End If
        Catch ex As Exception
            clPlateClnt.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_PopulateGridOdjel", ex.Message)
            Exit Sub
        End Try
        GCOdjel.DataSource = dtOdjel
        dtOdjel.Dispose()

    End Sub
    ''' <summary>
    ''' Unlike the other lists, employees are bound through dvZap, a DataView. This lets
    ''' FilterZaposleni narrow the rows locally without another service call.
    ''' </summary>
    Private Sub PopulateGridZaposleni()
        Dim dtZaposleni As New DataTable
        Dim s_Error As String = ""
        Dim clPlateClnt = New SolreRel.SolreRelClient
        clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
        clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            dtZaposleni = clPlateClnt.Evidencija_PopulateZaposleni(gFirmaGUID, gLanguage, GetUser.UserRights.Item(gFirmaGUID).Pravo2, s_Error).Tables(0)
            clPlateClnt.Close()
            If s_Error <> "" Then
                WarningMessage(s_Error)
                Exit Sub
            End If
        Catch ex As Exception
            clPlateClnt.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_PopulateGridZaposleni", ex.Message)
            Exit Sub
        End Try
        ' dvZap must exist before FilterZaposleni runs, because FilterZaposleni assigns RowFilter
        ' on it directly.
        dvZap = New DataView(dtZaposleni)
        FilterZaposleni()
        GCZaposleni.DataSource = dvZap
        dtZaposleni.Dispose()
    End Sub
    ''' <summary>
    ''' Fetches the records for the focused period, department and employee. With no focused row,
    ''' CType(Nothing, Integer) yields 0 for the numbers and the strings stay Nothing, so the server
    ''' receives zeros and Nothing values.
    ''' </summary>
    Private Sub PopulateGRID()
        Dim EV_GODINA As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
        Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
        Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
        Dim odjel As String = CType(GVOdjel.GetFocusedRowCellValue(colP_ODJEL), String)
        Dim zaposleni As String = CType(GVZaposleni.GetFocusedRowCellValue(colP_SIFRA), String)
        If EV_GODINA < 0 Then EV_GODINA = 0
        Dim dtEvidencija As New DataTable
        Dim s_Error As String = ""
        Dim clPlateClnt = New SolreRel.SolreRelClient
        clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
        clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            dtEvidencija = clPlateClnt.Evidencija_PopulateGrid(gFirmaGUID, EV_GODINA, EV_MJESEC, EV_DIO, odjel, zaposleni, gLanguage, GetUser.UserRights.Item(gFirmaGUID).Pravo2, s_Error).Tables(0)
            clPlateClnt.Close()
            If s_Error <> "" Then
                WarningMessage(s_Error)
                Exit Sub
            End If
        Catch ex As Exception
            clPlateClnt.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_PopulateGRID", ex.Message)
            Exit Sub
        End Try
        ' The primary key on EV_ID is required by EvidencijaCallBack, which uses Rows.Find to
        ' update an edited row in place.
        dtEvidencija.PrimaryKey = New DataColumn() {dtEvidencija.Columns("EV_ID")}
        GCEvidencija.DataSource = dtEvidencija
        dtEvidencija.Dispose()
    End Sub

    ''' <summary>
    ''' Edit, delete and print need at least one record row. Pravo2 then narrows the buttons
    ''' further: 0 disables new, edit and delete, and 2 disables new and delete. Any other value
    ''' leaves the row-count result unchanged.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If GVEvidencija.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrint.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrint.Enabled = True
        End If
        ' Edit and delete may already be off because the grid is empty; this check can only
        ' disable buttons, never enable them.
        If GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Then
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        ElseIf GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 2 Then
            btnNovi.Enabled = False
            btnBrisi.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds an in-memory table of eight command options with IDs 0 to 7.
    ''' cboOpcije_EditValueChanged matches on these IDs as strings, so the IDs here and the Case
    ''' labels there must change together.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 0
        drOpcije("Naziv") = LR(61, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 1
        drOpcije("Naziv") = LR(62, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 2
        drOpcije("Naziv") = LR(138, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 3
        drOpcije("Naziv") = LR(2971, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 4
        drOpcije("Naziv") = LR(2973, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 5
        drOpcije("Naziv") = LR(2975, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 6
        drOpcije("Naziv") = LR(2971, -1) & " (Dnevno)"
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow
        drOpcije("ID") = 7
        drOpcije("Naziv") = LR(2973, -1) & " (Dnevno)"
        dtOpcije.Rows.Add(drOpcije)

        ' Only the Naziv column is shown in the dropdown, while ID is the value the handler reads.
        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim lookColumn As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(lookColumn)

    End Sub

    ''' <summary>
    ''' Each selection runs one command and then clears the value, so the same option can be picked
    ''' again. Clearing the value fires this event again with Nothing, and the IsNot Nothing check
    ''' makes that second call do nothing.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim curVal As Object = cboOpcije.EditValue
        If curVal IsNot Nothing Then
            Dim v As String = curVal.ToString
            Select Case v
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    ' Opens the column chooser next to the right edge of the records grid, 300
                    ' pixels below the grid's top.
                    GVEvidencija.ColumnsCustomization(New Point(GCEvidencija.Width + Me.Left, (Me.Top + GCEvidencija.Top) + 300))
                Case "3"
                    DopuniSate(False)
                Case "4"
                    DopuniSate(True)
                Case "5"
                    Verificiraj()
                Case "6"
                    DopuniSateDnevne(False)
                Case "7"
                    DopuniSateDnevne(True)
            End Select
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Sends the focused period to the service's DopuniSate operation and reloads the records grid
    ''' on success. Users with Pravo2 = 0 get no action and no message. Users with Pravo2 = 1 cannot
    ''' use the variant with verification, which also exits silently.
    ''' </summary>
    Private Sub DopuniSate(ByVal bSaVerifikacijom As Boolean)
        If Not GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Then
            If GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 1 And bSaVerifikacijom Then Exit Sub
            Dim EV_GODINA As Int32 = 0
            Dim s_Error As String = ""
            ' A focused value that cannot be converted is treated as 0. That routes to the "select
            ' a period" warning instead of throwing.
            Try
                EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
            Catch
                EV_GODINA = 0
            End Try
            If EV_GODINA > 0 Then
                Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
                Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)

                Dim clPlateClnt = New SolreRel.SolreRelClient
                clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
                clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
                Try
                    s_Error = clPlateClnt.Evidencija_DopuniSate(gFirmaGUID, EV_GODINA, EV_MJESEC, EV_DIO, bSaVerifikacijom, GetUser.UserRights.Item(gFirmaGUID).Pravo2)
                    clPlateClnt.Close()
                    If s_Error <> "" Then
                        WarningMessage("PlateEvidencijaForm_DopuniSate:" & s_Error)
                        Exit Sub
                    End If
                Catch ex As Exception
                    clPlateClnt.Abort()
                    GlobalServiceMessage("PlateEvidencijaForm_DopuniSate", ex.Message)
                    Exit Sub
                End Try
                PopulateGRID()
            Else
                WarningMessage(LR(2972, -1))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same gates and flow as DopuniSate but calls Evidencija_DopuniSateDnevne. Besides
    ''' the period and flag, it sends fixed literal arguments and today's date formatted by FMDT as
    ''' a short date.
    ''' </summary>
    Private Sub DopuniSateDnevne(ByVal bSaVerifikacijom As Boolean)
        If Not GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Then
            If GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 1 And bSaVerifikacijom Then Exit Sub
            Dim EV_GODINA As Int32 = 0
            Dim s_Error As String = ""
            Try
                EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
            Catch
                EV_GODINA = 0
            End Try
            If EV_GODINA > 0 Then
                Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
                Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
                Dim clPlateClnt = New SolreRel.SolreRelClient
                clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
                clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
                Try
                    s_Error = clPlateClnt.Evidencija_DopuniSateDnevne(gFirmaGUID, EV_GODINA, EV_MJESEC, EV_DIO, bSaVerifikacijom, 1, 8D, "", GetUser.UserRights.Item(gFirmaGUID).Pravo2, 1, FMDT(Now, DateFormat.ShortDate), "", "")
                    clPlateClnt.Close()
                    If s_Error <> "" Then
                        ' The message prefix is the same one DopuniSate uses, so a warning does
                        ' not show which of the two operations failed.
                        WarningMessage("PlateEvidencijaForm_DopuniSate:" & s_Error)
                        Exit Sub
                    End If
                Catch ex As Exception
                    clPlateClnt.Abort()
                    GlobalServiceMessage("PlateEvidencijaForm_DopuniSate", ex.Message)
                    Exit Sub
                End Try
                PopulateGRID()
            Else
                WarningMessage(LR(2972, -1))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only users whose Pravo2 is neither 0 nor 1 reach the service. Everyone else gets no action
    ''' and no message.
    ''' </summary>
    Private Sub Verificiraj()
        If Not (GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Or GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 1) Then
            Dim EV_GODINA As Int32 = 0
            Dim s_Error As String = ""
            Try
                EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
            Catch
                EV_GODINA = 0
            End Try
            If EV_GODINA > 0 Then
                Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
                Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
                Dim verPrav As Int16 = GetUser.UserRights.Item(gFirmaGUID).Pravo2
                ' Collects the EV_ID of every visible row, in grid order, as a comma-separated
                ' string. For example, rows with ids 5, 9 and 12 give "5,9,12". An empty grid
                ' leaves the initial "0".
                Dim sEV_ID_LISTA As String = "0"
                ' RowCount and GetRowCellValue follow the grid's current filtering and sorting.
                ' Only rows the user can see are included in the list.
                For i As Integer = 0 To GVEvidencija.RowCount - 1
                    If i = 0 Then
                        sEV_ID_LISTA = CType(GVEvidencija.GetRowCellValue(i, kolEV_ID), String)
                    Else
                        sEV_ID_LISTA = sEV_ID_LISTA & "," & GVEvidencija.GetRowCellValue(i, kolEV_ID)
                    End If
                Next
                Dim clPlateClnt = New SolreRel.SolreRelClient
                clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
                clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
                Try
                    s_Error = clPlateClnt.Evidencija_Verificiraj(gFirmaGUID, EV_GODINA, EV_MJESEC, EV_DIO, verPrav, sEV_ID_LISTA)
                    clPlateClnt.Close()
                    If s_Error <> "" Then
                        ' This method reports the server's error string through
                        ' GlobalServiceMessage rather than WarningMessage.
                        GlobalServiceMessage("PlateEvidencijaForm_Verificiraj:", s_Error)
                        Exit Sub
                    End If
                Catch ex As Exception
                    clPlateClnt.Abort()
                    GlobalServiceMessage("PlateEvidencijaForm_Verificiraj", ex.Message)
                    Exit Sub
                End Try
                PopulateGRID()
            Else
                WarningMessage(LR(2972, -1))
            End If
        End If

    End Sub
#Region "User Settings"
    ''' <summary>
    ''' The grid layout file sits in the user's Documents folder under a fixed name. It is shared by
    ''' every user and firm that opens this form under the same Windows account.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PlateEvidencijaForm_GV.xml"
    ''' <summary>
    ''' Set by PopulateGridZaposleni and filtered by FilterZaposleni; nothing touches it before the
    ''' first load.
    ''' </summary>
    Private dvZap As DataView
    ''' <summary>
    ''' Form size, location and start position are applied only when the layout file exists.
    ''' Deleting that file therefore turns off the stored form bounds as well, even though the
    ''' entries remain in UserSettings.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            ' ForceInitialize creates the view's columns so the restored layout can be matched
            ' against them.
            GCEvidencija.ForceInitialize()
            GVEvidencija.RestoreLayoutFromXml(putDoXML)
            Try
                ' Settings are keyed as UserID|FormName|SettingName. Any missing key or bad value
                ' throws into the empty Catch, and the remaining values keep their designer
                ' defaults.
                Me.StartPosition = CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1, FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid layout to the XML file and three per-user entries for the form: client size,
    ''' location, and start position.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVEvidencija.SaveLayoutToXml(putDoXML)

        ' Form Size
        Dim UserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Size"
        UserSetting.Value1 = Me.ClientSize.Width
        UserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        ' Form Location
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Location"
        UserSetting.Value1 = Me.Location.X
        UserSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' Form StartUp
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "StartUp"
        ' StartUp is always stored as Manual. Without that, LoadUserSettings would restore a start
        ' position under which the saved Location is not used.
        UserSetting.Value1 = FormStartPosition.Manual
        UserSetting.Value2 = 0
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Removes only the layout file and closes the form. The next opening uses the designer layout
    ''' and, as LoadUserSettings shows, ignores the stored bounds. When no file exists, nothing
    ''' happens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
#End Region
    Private Sub GVPeriod_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVPeriod.FocusedRowChanged
        If isLoading Then Exit Sub
        PopulateGRID()
    End Sub

    ''' <summary>
    ''' A department change only refilters the employee view. FilterZaposleni then reloads the
    ''' records itself.
    ''' </summary>
    Private Sub GVOdjel_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVOdjel.FocusedRowChanged
        If isLoading Then Exit Sub
        FilterZaposleni()
    End Sub


    Private Sub GVZaposleni_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZaposleni.FocusedRowChanged
        If isLoading Then Exit Sub
        PopulateGRID()
    End Sub

    ''' <summary>
    ''' Enter and Delete go through Izmjeni and Brisi, which check the buttons' Enabled state. The
    ''' same permission rules therefore apply as for the toolbar.
    ''' </summary>
    Private Sub GVEvidencija_KeyDown(sender As Object, e As KeyEventArgs) Handles GVEvidencija.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
            Case Else

        End Select
    End Sub

    Private Sub GVEvidencija_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVEvidencija.RowClick
        ' Group rows have negative handles, so only a double-click on a data row opens the edit
        ' form.
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Izmjeni()
        End If
    End Sub
    ''' <summary>
    ''' Delete on the period list removes every record in that period, after confirmation in
    ''' BrisiSve.
    ''' </summary>
    Private Sub GVPeriod_KeyDown(sender As Object, e As KeyEventArgs) Handles GVPeriod.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                BrisiSve()
            Case Else

        End Select
    End Sub

    Private Sub cePrikaziSveZaposlene_CheckedChanged(sender As Object, e As EventArgs) Handles cePrikaziSveZaposlene.CheckedChanged
        If isLoading Then
            Exit Sub
        End If
        FilterZaposleni()
    End Sub

    ''' <summary>
    ''' Combines the department filter with an optional "still employed" filter on dvZap. It then
    ''' reloads the records, because the focused employee may have changed.
    ''' </summary>
    Private Sub FilterZaposleni()
        Dim sOdjel As String = CType(GVOdjel.GetFocusedRowCellValue(colP_ODJEL), String)
        ' Builds today's date as yyyy-MM-dd with zero-padded month and day, so month 3 becomes
        ' "03". Strings in this fixed-width form compare in date order, which the OTISAO
        ' comparison below relies on.
        Dim odsOD As String = CStr(Year(Now)) & "-" & Month(Now).ToString.PadLeft(2, "0"c) & "-" & Microsoft.VisualBasic.DateAndTime.Day(Now).ToString.PadLeft(2, "0"c)
        ' An empty department or the "-…-" entry built from LR(253, -1) means no department
        ' filter.
        If sOdjel = "" OrElse sOdjel = "-" & LR(253, -1) & "-" Then
            dvZap.RowFilter = ""
        Else
            ' Single quotes are doubled so a department name containing an apostrophe does not
            ' break the filter expression.
            dvZap.RowFilter = "ODJEL2='" & sOdjel.Replace("'", "''") & "'"
        End If
        If Not cePrikaziSveZaposlene.Checked Then
            'dalje je da proveri datum i javi sve one kojima je otisli je veci od datuma
            If dvZap.RowFilter = "" Then
                ' With the check box off, only employees whose OTISAO value is today or later are
                ' kept.
                dvZap.RowFilter = "OTISAO>='" + odsOD + "'"
            Else
                dvZap.RowFilter = "ODJEL2='" & sOdjel.Replace("'", "''") & "'" + " And OTISAO>='" + odsOD + "'"
            End If

        End If

        PopulateGRID()

    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        If btnNovi.Enabled Then
            ' MyID = -1 opens the edit form for a new record. Only this path passes the dummy
            ' callback, which the edit form can use to ask for a full reload of all four lists.
            Dim frmPLateEvidencijaSingle As New PlateEvidencijaSingle With {.MyID = -1, .MyEvidencijaCallBack = AddressOf EvidencijaCallBack, _
            .myEvidencijaDummy = AddressOf EvidencijaDummyCallBack, .Owner = Me, .MdiParent = Me.MdiParent}
            frmPLateEvidencijaSingle.Show()
        End If

    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the grids in step with a record saved in the edit form. First it makes sure the
    ''' record's period is in the period list and focused. Then it either refetches the records or
    ''' writes the new values into the bound row.
    ''' </summary>
    Private Sub EvidencijaCallBack(isNew As Boolean, EV_ID As Int32, EV_GODINA As Int32, EV_MJESEC As Int32, MJESEC As String, EV_DIO As Int32, EV_RADNIKID As String, RADNIK As String, EV_VRSTARADAID As Int32, VRSTARADA As String, EV_PRIJAVIO As Guid, PRIJAVIO As String, EV_VERIFICIRAO As Guid, VERIFICIRAO As String, EV_DATUM As Date, EV_NAPOMENA As String, ODJEL As String, EV_SATI As Decimal)
        Dim findPeriod As Boolean = False
        Dim prevPeriodHandle As Int32 = GVPeriod.FocusedRowHandle
        For i As Integer = 0 To GVPeriod.RowCount - 1
            Dim ev_g As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_GODINA), Integer)
            Dim ev_m As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_MJESEC), Integer)
            Dim ev_d As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_DIO), Integer)
            If ev_g = EV_GODINA AndAlso ev_m = EV_MJESEC AndAlso ev_d = EV_DIO Then
                findPeriod = True
                Exit For
            End If
        Next
        If Not findPeriod Then
            Dim drPeriod As DataRow = CType(gcPeriod.DataSource, DataTable).NewRow
            drPeriod("EV_GODINA") = EV_GODINA
            drPeriod("EV_MJESEC") = EV_MJESEC
            drPeriod("EV_DIO") = EV_DIO
            drPeriod("Mjesec") = MJESEC
            CType(gcPeriod.DataSource, DataTable).Rows.Add(drPeriod)
        End If
        For i As Integer = 0 To GVPeriod.RowCount - 1
            Dim ev_g As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_GODINA), Integer)
            Dim ev_m As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_MJESEC), Integer)
            Dim ev_d As Integer = CType(GVPeriod.GetRowCellValue(i, colEV_DIO), Integer)
            If ev_g = EV_GODINA AndAlso ev_m = EV_MJESEC AndAlso ev_d = EV_DIO Then
                ' isLoading is raised around the focus change so that GVPeriod_FocusedRowChanged
                ' does not reload the grid before the check below decides whether a reload is
                ' needed.
                isLoading = True
                GVPeriod.SelectRow(i)
                GVPeriod.FocusedRowHandle = i
                isLoading = False
                Exit For
            End If
        Next
        ' A period that was just added to the list, or one that was not focused, has no rows in the
        ' current table, so the whole grid is fetched again rather than patched.
        If Not findPeriod OrElse GVPeriod.FocusedRowHandle <> prevPeriodHandle Then
            PopulateGRID()
            Exit Sub
        End If
        Dim rH As Int32 = 0
        Dim drEvidencija As DataRow

        ' New rows are created from the bound table. Existing rows are found through the EV_ID
        ' primary key set in PopulateGRID.
        If isNew Then
            drEvidencija = CType(GCEvidencija.DataSource, DataTable).NewRow
        Else
            drEvidencija = CType(GCEvidencija.DataSource, DataTable).Rows.Find(EV_ID)
            drEvidencija.AcceptChanges()
        End If
        ' When the edit form sends no department, it is taken from a classPartneri built from the
        ' employee id.
        If ODJEL = "" Then
            Dim ptOdjel As New classPartneri(EV_RADNIKID)
            ODJEL = ptOdjel.Odjel
            ptOdjel.Dispose()
        End If
        drEvidencija("EV_ID") = EV_ID
        drEvidencija("EV_GODINA") = EV_GODINA
        drEvidencija("EV_MJESEC") = EV_MJESEC
        drEvidencija("Mjesec") = MJESEC
        drEvidencija("EV_DIO") = EV_DIO
        drEvidencija("EV_RADNIKID") = EV_RADNIKID
        drEvidencija("Radnik") = RADNIK
        drEvidencija("EV_VRSTARADAID") = EV_VRSTARADAID
        drEvidencija("VrstaRada") = VRSTARADA
        ' FMDec rounds the stored value to two decimals.
        drEvidencija("EV_SATI") = FMDec(EV_SATI, 2)
        drEvidencija("EV_PRIJAVIO") = EV_PRIJAVIO
        drEvidencija("Prijavio") = PRIJAVIO
        drEvidencija("EV_VERIFICIRAO") = EV_VERIFICIRAO
        drEvidencija("Verificirao") = VERIFICIRAO
        drEvidencija("EV_DATUM") = EV_DATUM
        drEvidencija("EV_NAPOMENA") = EV_NAPOMENA
        drEvidencija("Odjel") = ODJEL

        If isNew Then
            CType(GCEvidencija.DataSource, DataTable).Rows.Add(drEvidencija)
        Else
            ' AcceptChanges keeps the patched row in the Unchanged state. The table therefore
            ' never holds pending edits, since saving already happened on the server.
            CType(GCEvidencija.DataSource, DataTable).AcceptChanges()
        End If
        If isNew Then
            ' A new row's handle has to be found by its id. An edited row keeps the focused handle
            ' it had when the edit form was opened.
            rH = GVEvidencija.LocateByValue(0, kolEV_ID, EV_ID)
        Else
            rH = GVEvidencija.FocusedRowHandle
        End If
        GVEvidencija.SelectRow(rH)
        GVEvidencija.FocusedRowHandle = rH
    End Sub

    ''' <summary>
    ''' Reloads periods, departments, employees and records with events suppressed. ID and isNew are
    ''' not used by this method.
    ''' </summary>
    Private Sub EvidencijaDummyCallBack(ByVal ID As String, ByVal isNew As Boolean)
        isLoading = True
        PopulateGridPeriod()
        PopulateGridOdjel()
        PopulateGridZaposleni()
        PopulateGRID()
        isLoading = False
    End Sub
    ''' <summary>
    ''' Opens the edit form only for a focused row with a positive EV_ID. No dummy callback is
    ''' passed on this path, so edits are merged only through EvidencijaCallBack.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then
            Dim plateEvidencijaId As Integer = 0
            plateEvidencijaId = CType(GVEvidencija.GetFocusedRowCellValue(kolEV_ID), Integer)
            If plateEvidencijaId > 0 Then
                Dim frmPLateEvidencijaSingle As New PlateEvidencijaSingle With {.MyID = plateEvidencijaId, .MyEvidencijaCallBack = AddressOf EvidencijaCallBack, .MdiParent = Me.MdiParent}
                frmPLateEvidencijaSingle.Show()
            End If
        End If
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled Then
            ' Skips Integer.MinValue and one other special negative row handle, where no data row
            ' is focused.
            If GVEvidencija.FocusedRowHandle = Integer.MinValue Or GVEvidencija.FocusedRowHandle = -2147483646 Then Exit Sub
            Dim EV_ID = CType(GVEvidencija.GetFocusedRowCellValue(kolEV_ID), String)
            ShowYesNo(LR(2362, -1) & " " & EV_ID & " - " & GVEvidencija.GetFocusedRowCellValue(kolRadnik), "", LR(21, -1), False)
            If gYesNo Then
                Dim curRowHandle As Int32
                Dim clPlateClnt = New SolreRel.SolreRelClient
                clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
                clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
                Try
                    ' The row is removed from the grid only when this call does not throw.
                    clPlateClnt.Evidencija_Brisi(gFirmaGUID, CInt(EV_ID))
                    clPlateClnt.Close()
                Catch ex As Exception
                    clPlateClnt.Abort()
                    GlobalServiceMessage("PlateEvidencijaForm_Brisi", ex.Message)
                    Exit Sub
                End Try
                curRowHandle = GVEvidencija.FocusedRowHandle
                GVEvidencija.DeleteRow(curRowHandle)
                ' After a delete, focus moves to the row above. Deleting the first row leaves
                ' focus wherever the grid puts it.
                If curRowHandle > 0 And GVEvidencija.RowCount > 0 Then
                    GVEvidencija.ClearSelection()
                    GVEvidencija.SelectRow(curRowHandle - 1)
                    GVEvidencija.FocusedRowHandle = curRowHandle - 1
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes every record of the focused period after a confirmation. All four lists are then
    ''' reloaded, because the period itself may vanish from the list.
    ''' </summary>
    Private Sub BrisiSve()
        If btnBrisi.Enabled Then
            Dim EV_GODINA As Int32 = 0
            Try
                EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
            Catch
                EV_GODINA = 0
            End Try
            If EV_GODINA > 0 Then
                ShowYesNo(LR(2362, -1) & " " & GVPeriod.GetFocusedRowCellValue(colEV_GODINA) & " - " & GVPeriod.GetFocusedRowCellValue(colMjesec) & " - " & GVPeriod.GetFocusedRowCellValue(colEV_DIO), "", LR(21, -1), False)
                If gYesNo Then
                    Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
                    Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
                    Dim clPlateClnt = New SolreRel.SolreRelClient
                    clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
                    clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
                    Try
                        clPlateClnt.Evidencija_BrisiSVE(gFirmaGUID, EV_GODINA, EV_MJESEC, EV_DIO)
                        clPlateClnt.Close()
                    Catch ex As Exception
                        clPlateClnt.Abort()
                        GlobalServiceMessage("PlateEvidencijaForm_BrisiSVE", ex.Message)
                        Exit Sub
                    End Try
                    isLoading = True
                    PopulateGridPeriod()
                    PopulateGridOdjel()
                    PopulateGridZaposleni()
                    PopulateGRID()
                    isLoading = False
                End If
            Else
                MsgBox("Selektirajte period na listi lijevo")
            End If
        End If
    End Sub

    Private Sub popTimeSheet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popTimeSheet.ItemClick
        Printaj_Evidencija()
    End Sub

    Private Sub popTimeSheetVrijeme_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popTimeSheetVrijeme.ItemClick
        Printaj_Evidencija("08:00-16:00")
    End Sub

    Private Sub popTimeSheetVrijeme917_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popTimeSheetVrijeme917.ItemClick
        Printaj_Evidencija("09:00-17:00")
    End Sub

    Private Sub popTimeSheetVrijeme715_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popTimeSheetVrijeme715.ItemClick
        Printaj_Evidencija("07:00-15:00")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Printaj_Evidencija("08:00-16:30")
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Printaj_Evidencija("09:00-17:30")
    End Sub

    ''' <summary>
    ''' Shows the report for the focused period, with an optional fixed time range string. This
    ''' report and PLEvidencijaNovaReport take month before year, while
    ''' PLEvidencijaRekapitulacijaReport takes year first.
    ''' </summary>
    Private Sub Printaj_Evidencija(Optional ByVal vrijeme As String = "")
        Dim EV_GODINA As Int32 = 0
        Try
            EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
        Catch
            EV_GODINA = 0
        End Try
        If EV_GODINA > 0 Then
            Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
            Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
            Dim PrintThis As New PLEvidencijaReport(EV_MJESEC, EV_GODINA, EV_DIO, vrijeme)
            Dim PTR As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(PrintThis)
            PTR.ShowRibbonPreview()
        Else
            MsgBox("Selektirajte period na listi lijevo")
        End If
    End Sub


    ''' <summary>
    ''' Opens the recapitulation report for the focused period with the final flag set to True.
    ''' popRekapAna below builds the same report with the flag set to False.
    ''' </summary>
    Private Sub popRekapSin_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popRekapSin.ItemClick
        Dim EV_GODINA As Int32 = 0
        Try
            EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
        Catch
            EV_GODINA = 0
        End Try
        If EV_GODINA > 0 Then
            Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
            Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
            Dim MJESEC As String = CType(GVPeriod.GetFocusedRowCellValue(colMjesec), String)
            Dim PrintThis As New PLEvidencijaRekapitulacijaReport(EV_GODINA, EV_MJESEC, EV_DIO, MJESEC, True)
            Dim PTR As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(PrintThis)
            PTR.ShowRibbonPreview()
        Else
            MsgBox("Selektirajte period na listi lijevo")
        End If
    End Sub

    Private Sub popRekapAna_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popRekapAna.ItemClick
        Dim EV_GODINA As Int32 = 0
        Try
            EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
        Catch
            EV_GODINA = 0
        End Try
        If EV_GODINA > 0 Then
            Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
            Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
            Dim MJESEC As String = CType(GVPeriod.GetFocusedRowCellValue(colMjesec), String)
            Dim PrintThis As New PLEvidencijaRekapitulacijaReport(EV_GODINA, EV_MJESEC, EV_DIO, MJESEC, False)
            Dim PTR As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(PrintThis)
            PTR.ShowRibbonPreview()
        Else
            MsgBox("Selektirajte period na listi lijevo")
        End If
    End Sub

    Private Sub popEvidencijaNova_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova.ItemClick
        Printaj_Evidencija_Nova()
    End Sub

    Private Sub popEvidencijaNova816_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova816.ItemClick
        Printaj_Evidencija_Nova("08:00-16:00")
    End Sub

    Private Sub popEvidencijaNova917_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova917.ItemClick
        Printaj_Evidencija_Nova("09:00-17:00")
    End Sub

    Private Sub popEvidencijaNova715_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova715.ItemClick
        Printaj_Evidencija_Nova("07:00-15:00")
    End Sub

    Private Sub popEvidencijaNova81630_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova81630.ItemClick
        Printaj_Evidencija_Nova("08:00-16:30")
    End Sub

    Private Sub popEvidencijaNova91730_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaNova91730.ItemClick
        Printaj_Evidencija_Nova("09:00-17:30")
    End Sub

    ''' <summary>
    ''' Passes an empty time range and 1 as the last argument. The other PLEvidencijaNovaReport
    ''' items pass 0 by default.
    ''' </summary>
    Private Sub popEvidencijaIzdvojena_ItemClick(sender As Object, e As ItemClickEventArgs) Handles popEvidencijaIzdvojena.ItemClick
        Printaj_Evidencija_Nova("", 1)
    End Sub

    Private Sub Printaj_Evidencija_Nova(Optional ByVal vrijeme As String = "", Optional ByVal isIzvodjena As Int16 = 0)
        Dim EV_GODINA As Int32 = 0
        Try
            EV_GODINA = CType(GVPeriod.GetFocusedRowCellValue(colEV_GODINA), Integer)
        Catch
            EV_GODINA = 0
        End Try
        If EV_GODINA > 0 Then
            Dim EV_MJESEC As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_MJESEC), Integer)
            Dim EV_DIO As Int32 = CType(GVPeriod.GetFocusedRowCellValue(colEV_DIO), Integer)
            Dim PrintThis As New PLEvidencijaNovaReport(EV_MJESEC, EV_GODINA, EV_DIO, vrijeme, isIzvodjena)
            Dim PTR As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(PrintThis)
            PTR.ShowRibbonPreview()
        Else
            MsgBox("Selektirajte period na listi lijevo")
        End If
    End Sub

    ''' <summary>
    ''' Prints the records grid through PrintableComponentLink1. The header and footer each get
    ''' three parts, filled in left, centre and right order.
    ''' </summary>
    Private Sub Printaj()
        Dim sHeaderFirma As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim sHeaderListaName As String = Me.Text.ToUpper
        Dim sHeaderCriteria As String = ""
        Dim sFooterLeft As String = My.Application.Info.Copyright
        ' "[Page # of Pages #]" is a DevExpress placeholder that the print engine replaces with
        ' the page numbers.
        Dim sFooterCenter As String = "[Page # of Pages #]"
        Dim sFooterRight As String = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        ' The footer shows the user's first name and surname initial. When the firm's
        ' DatumNaDokumentima setting is on, the current date and time are added.
        If GetFirma.DatumNaDokumentima Then
            sFooterRight = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            sFooterRight = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        End If
        With TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            .Header.Content.Clear()
            .Footer.Content.Clear()
            .Header.Content.AddRange(New String() {sHeaderFirma, sHeaderListaName, sHeaderCriteria})
            .Footer.Content.AddRange(New String() {sFooterLeft, sFooterCenter, sFooterRight})
        End With
        ' CreateDocument must run after the header and footer are set, or the preview would show
        ' the previous content.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(MyBase.LookAndFeel)
    End Sub

End Class
