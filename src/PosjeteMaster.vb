' A form for choosing rooms from a checkbox grid and saving the chosen room IDs through the
' CloudHotel web service. On load it fills the grid from the service for MyID and adds the
' check-mark column once. When isCopyRez is 0, it also ticks the rooms the service already links
' to myGrupaID and MyID. Saving joins the ticked SOB_ID values into a comma-separated string and
' sends it to Master_Snimi or CopyRez_Snimi, depending on isCopyRez. Each service call builds its
' own client, closes it on success and aborts it on any exception.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository

Public Class PosjeteMaster
    ''' <summary>
    ''' The caller sets this before Load; the default of -1 is passed as-is to every service call.
    ''' </summary>
    Friend MyID As Integer = -1
    Friend myGrupaID As Integer
    Friend mySobaBroj As String = ""
    ''' <summary>
    ''' 0 selects the master path, which preselects rooms and saves through Master_Snimi; any other
    ''' value skips preselection and saves through CopyRez_Snimi.
    ''' </summary>
    Friend isCopyRez As Short = 0

    Private selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' This guards the creation of selektiranO, so running PopulateGV again does not add a second
    ''' check-mark column.
    ''' </summary>
    Private dodaoSelekt As Boolean = False

#Region "Load"

    Private Sub PosjeteMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Resursi()
        PopulateGV()
        ' selektiranO stays Nothing when PopulateGV leaves early on a service error, so this check
        ' keeps LoadFields from running without a bound grid.
        If isCopyRez = 0 AndAlso selektiranO IsNot Nothing Then
            LoadFields()
        End If

    End Sub

    Private Sub Resursi()

        Me.Text = "Master " + mySobaBroj

        col_SOB_ID.Caption = ""
        col_SOB_BROJ.Caption = LR(2694, -1)
        col_SOB_TIP.Caption = LR(2695, -1)
        col_SOB_KATEGORIJA.Caption = LR(1125, -1)  ' "kategorija"

        btnSave.Text = LR(162, 0) ' "&Snimi"
        btnIzlaz.Text = LR(56, 1) '"&Izlaz"

    End Sub

#End Region

#Region "grid"

    Private Sub PopulateGV()

        Dim ds As New DataSet
        Dim cHotel As New CloudHotel.CloudHotelClient
        cHotel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cHotel.ClientCredentials.UserName.Password = gAutoLoginPassword
        cHotel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' Network failures are reported with a context label and other errors as a warning;
            ' either way the grid is left unbound.
            ds = cHotel.Master_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, MyID)
            cHotel.Close()
        Catch ex As System.Net.WebException
            cHotel.Abort()
            GlobalServiceMessage("PosjeteMaster-PopulateGV", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cHotel.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try
        ' Only the first table is shown, and it must hold a SOB_ID column, which both LoadFields
        ' and saving read.
        GCSobe.DataSource = ds.Tables(0)

        ds.Dispose()

        If dodaoSelekt = False Then
            ' The selection column is placed at visible index 0, so it shows as the first column.
            selektiranO = New GridCheckMarkSelection(GView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.Width = 30
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True ' "sirina" column
            selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False

            dodaoSelekt = True
        End If

    End Sub

    Private Sub LoadFields()

        Dim brRed As Integer
        Dim Red As Integer

        Dim dtblFields As New DataTable
        Dim cHotel As New CloudHotel.CloudHotelClient
        cHotel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cHotel.ClientCredentials.UserName.Password = gAutoLoginPassword
        cHotel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            dtblFields = cHotel.Master_LoadFields(gFirmaGUID, gHotel_ObjekatID, myGrupaID, MyID).Tables(0)
            cHotel.Close()
        Catch ex As System.Net.WebException
            cHotel.Abort()
            GlobalServiceMessage("PosjeteMaster-LoadFields", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cHotel.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' Each grid row's SOB_ID is compared with every POSS_SOB_ID, and the first match ticks
        ' that row and ends the inner loop. For example, grid SOB_IDs 5, 7 and 9 against fields 9
        ' and 5 tick rows 0 and 2.
        For brRed = 0 To CType(GCSobe.DataSource, DataTable).Rows.Count - 1
            For Red = 0 To dtblFields.Rows.Count - 1
                Dim idField As String = dtblFields.Rows(Red).Item("POSS_SOB_ID")
                If CType(GCSobe.DataSource, DataTable).Rows(brRed).Item("SOB_ID") = dtblFields.Rows(Red).Item("POSS_SOB_ID") Then
                    Dim idSob As String = CType(GCSobe.DataSource, DataTable).Rows(brRed).Item("SOB_ID")
                    ' The index passed here is the row's position in the bound DataTable.
                    selektiranO.SelectRow(brRed, True)
                    Exit For
                End If
            Next
        Next

        dtblFields.Dispose()

    End Sub

#End Region

#Region "tipka"

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The same isCopyRez flag that controlled preselection at load also picks the save call.
        If isCopyRez = 0 Then
            Snimi()
        Else
            Snimi_Rez()
        End If

    End Sub

    Private Sub Snimi()
        Dim sID As String = ""
        Dim row As DataRow
        Dim poruka As String = ""

        ' Each ticked row's SOB_ID is appended with a comma separator. Ticked IDs 3 and 8 give
        ' "3,8", and with nothing ticked the empty string is still sent.
        For Red As Integer = 0 To GView.RowCount - 1
            row = GView.GetDataRow(Red)
            Dim selektirano As Object = GView.GetRowCellValue(Red, "CheckMarkSelection")
            If Not selektirano Is Nothing AndAlso CBool(selektirano) Then
                If sID = "" Then
                    sID = row("SOB_ID")
                Else
                    sID = sID & "," & row("SOB_ID")
                End If
            End If
        Next Red

        Dim cHotel As New CloudHotel.CloudHotelClient
        cHotel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cHotel.ClientCredentials.UserName.Password = gAutoLoginPassword
        cHotel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            poruka = cHotel.Master_Snimi(gFirmaGUID, MyID, sID)
            cHotel.Close()
            ' A non-empty reply from the service is shown as a warning and keeps the form open,
            ' without refreshing other views.
            If poruka <> "" Then
                WarningMessage(poruka)
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            cHotel.Abort()
            GlobalServiceMessage("PosjeteMaster-Snimi", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cHotel.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' Any exception from refreshing the other forms is swallowed, so a successful save still
        ' plays its sound and closes the form.
        Try
            fHotFrontDesk.PopulateSC(Nothing)
        Catch
        End Try
        Try
            fHotArivals.PopulateGC()
        Catch
        End Try
        Sviraj("SNIMI")
        Me.Close()

    End Sub
    ''' <summary>
    ''' This matches Snimi apart from the service call, and its error context label is still
    ''' "PosjeteMaster-Snimi".
    ''' </summary>
    Private Sub Snimi_Rez()
        Dim sID As String = ""
        Dim row As DataRow
        Dim poruka As String = ""

        For Red As Integer = 0 To GView.RowCount - 1
            row = GView.GetDataRow(Red)
            Dim selektirano As Object = GView.GetRowCellValue(Red, "CheckMarkSelection")
            If Not selektirano Is Nothing AndAlso CBool(selektirano) Then
                If sID = "" Then
                    sID = row("SOB_ID")
                Else
                    sID = sID & "," & row("SOB_ID")
                End If
            End If
        Next Red

        Dim cHotel As New CloudHotel.CloudHotelClient
        cHotel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cHotel.ClientCredentials.UserName.Password = gAutoLoginPassword
        cHotel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' CopyRez_Snimi takes the same company GUID, MyID and comma-separated room list as
            ' Master_Snimi.
            poruka = cHotel.CopyRez_Snimi(gFirmaGUID, MyID, sID)
            cHotel.Close()
            If poruka <> "" Then
                WarningMessage(poruka)
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            cHotel.Abort()
            GlobalServiceMessage("PosjeteMaster-Snimi", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cHotel.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        Try
            fHotFrontDesk.PopulateSC(Nothing)
        Catch
        End Try
        Try
            fHotArivals.PopulateGC()
        Catch
        End Try
        Sviraj("SNIMI")
        Me.Close()

    End Sub

#End Region

End Class
