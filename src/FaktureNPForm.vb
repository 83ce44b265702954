' Shows three linked grids and fills them from the CloudRMServisi web service. GCCTree holds the
' list from FaktureNP_PopulateNalozi. GControl holds the rows for the focused tree row, fetched
' with FaktureNP_PopulateGrid. GCNacinPlacanja holds editable payment-method rows for the focused
' GControl row, loaded through classRMZag. Changing focus or either checkbox reloads the grids
' below it in that order, while the myLoading flag mutes those handlers during Load and after
' Knjizi. Every service call builds a fresh client with the global credentials and endpoint. It
' reports a non-empty error string or an exception through GlobalServiceMessage and aborts, and
' closes the client otherwise.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class FaktureNPForm
    ''' <summary>
    ''' Starts True so the FocusedRowChanged and CheckedChanged handlers ignore the focus changes
    ''' caused by binding data in Load; Knjizi sets it again around its own refresh.
    ''' </summary>
    Dim myLoading As Boolean = True
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FaktureNPForm_GV.xml"
    Dim myTitle As String = LR(2885, -1) & " -" & LR(1915, -1)
    ''' <summary>
    ''' Payment rows for the focused GControl row, replaced on every PopulateGridNacinaPlacanja
    ''' call; the payment grid is bound to its DefaultView, which Snimi_NP reads back.
    ''' </summary>
    Dim dtNP As DataTable
    Dim clZag As classRMZag

    Private Sub FaktureNPForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True

        ' PopulateNalozi must run before PopulateGrid, because PopulateGrid reads its key values
        ' from the focused tree row.
        Resursi()
        PopulateNalozi()

        GCNacinPlacanja.DataSource = Nothing

        PopulateGrid()
        PopulateRepositoryNacinPlacanja()

        ' An empty GView or an empty ZagID cell makes the conversion to Integer throw, and the
        ' empty Catch then leaves the payment grid unbound.
        Try

            PopulateGridNacinaPlacanja(GView.GetRowCellValue(GView.FocusedRowHandle, colZagID))

        Catch

        End Try

        btnSave.Visible = False
        btnKnjizi.Visible = False

        myLoading = False
    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Resursi()

        Text = myTitle
        btnIzlaz.Text = LR(56, 1)
        btnSave.Text = LR(162, 1)
        btnKnjizi.Text = LR(457, 1)

        collGKM_VN.Caption = LR(450, -1)
        collGKM_NALOG.Caption = LR(489, -1)
        collGKM_DATNALOG.Caption = LR(443, -1)

        cbSviNalozi.Text = LR(253, -1) & " " & LR(1404, -1)

        colSklad.Caption = LR(1040, -1)
        colDok.Caption = LR(451, -1)
        colDatDok.Caption = LR(261, -1)
        colPartner.Caption = LR(495, -1)
        colRacun.Caption = LR(1522, -1) & " KM"
        colUplate.Caption = LR(1915, -1) & " KM"

        colNP_ID.Caption = LR(1271, -1)
        colRMZ_UPLATA.Caption = LR(1915, -1) & " KM"

        cbSviRacuni.Text = LR(2875, -1)

    End Sub
    ''' <summary>
    ''' Loads the tree list, widened by the cbSviNalozi flag. On any failure the tree and title keep
    ''' their previous values. With 12 rows the title becomes myTitle followed by " (12)".
    ''' </summary>
    Private Sub PopulateNalozi()

        Dim dtNalozi As New DataTable
        Dim strError As String = ""
        Dim vCloudRMServisiClient As New CloudRMServisi.CloudRMServisiClient
        vCloudRMServisiClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        vCloudRMServisiClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        vCloudRMServisiClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try

            dtNalozi = vCloudRMServisiClient.FaktureNP_PopulateNalozi(gFirmaGUID, cbSviNalozi.Checked, strError).Tables(0)

            ' The service signals errors through the ByRef strError instead of throwing, so both
            ' the string and exceptions are checked, and a faulted client is aborted rather than
            ' closed.
            If strError <> "" Then
                GlobalServiceMessage("FaktureNPForm-PopulateNalozi", "Service:" & strError)
                vCloudRMServisiClient.Abort()
                Exit Sub
            Else
                vCloudRMServisiClient.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("FaktureNPForm-PopulateNalozi", "Local:" & ex.Message & strError)
            vCloudRMServisiClient.Abort()
            Exit Sub
        End Try

        Text = myTitle & " (" & dtNalozi.Rows.Count & ")"
        GCCTree.DataSource = dtNalozi
        dtNalozi.Dispose()

    End Sub
    ''' <summary>
    ''' Reads the three key values from the focused tree row and asks the service for its rows. If
    ''' the tree has no focused row, or the date cell cannot convert to Date, GControl is unbound
    ''' and no call is made. A service error leaves GControl showing its old rows.
    ''' </summary>
    Private Sub PopulateGrid()

        Dim strVN As String = ""
        Dim strNalog As String = ""
        Dim dtDatNalog As Date
        Dim dtGrid As New DataTable

        Try

            strVN = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_VN).ToString
            strNalog = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_NALOG).ToString
            dtDatNalog = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_DATNALOG)

        Catch

            GControl.DataSource = Nothing
            Exit Sub

        End Try

        Dim strError As String = ""

        Dim vCloudRMServisiClient As New CloudRMServisi.CloudRMServisiClient
        vCloudRMServisiClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        vCloudRMServisiClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        vCloudRMServisiClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try

            ' cbSviRacuni.Checked widens the result, and gLanguage is passed along with the three
            ' keys of the tree row.
            dtGrid = vCloudRMServisiClient.FaktureNP_PopulateGrid(gFirmaGUID, strVN, strNalog, dtDatNalog, gLanguage, cbSviRacuni.Checked, strError).Tables(0)

            If strError <> "" Then
                GlobalServiceMessage("FaktureNPForm-PopulateGrid", "Service:" & strError)
                vCloudRMServisiClient.Abort()
                Exit Sub
            Else
                vCloudRMServisiClient.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("FaktureNPForm-PopulateGrid", "Local:" & ex.Message)
            vCloudRMServisiClient.Abort()
            Exit Sub
        End Try

        GControl.DataSource = dtGrid
        dtGrid.Dispose()

    End Sub
    ''' <summary>
    ''' Uses a RowCount check instead of a Try so that payment rows are loaded only when the
    ''' reloaded grid has at least one row.
    ''' </summary>
    Private Sub GViewTree_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GViewTree.FocusedRowChanged
        If Not myLoading Then

            GCNacinPlacanja.DataSource = Nothing

            PopulateGrid()

            If GView.RowCount > 0 Then

                PopulateGridNacinaPlacanja(GView.GetRowCellValue(GView.FocusedRowHandle, colZagID))

            End If

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds all three levels top-down, since a new tree list can change which row is focused
    ''' and so which rows the lower grids need.
    ''' </summary>
    Private Sub cbSviNalozi_CheckedChanged(sender As Object, e As EventArgs) Handles cbSviNalozi.CheckedChanged
        If Not myLoading Then

            PopulateNalozi()

            GCNacinPlacanja.DataSource = Nothing

            PopulateGrid()

            Try

                PopulateGridNacinaPlacanja(GView.GetRowCellValue(GView.FocusedRowHandle, colZagID))

            Catch

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Only the lower two grids depend on this flag, so the tree list is left as it is.
    ''' </summary>
    Private Sub cbSviRacuni_CheckedChanged(sender As Object, e As EventArgs) Handles cbSviRacuni.CheckedChanged
        If Not myLoading Then

            GCNacinPlacanja.DataSource = Nothing

            PopulateGrid()

            Try

                PopulateGridNacinaPlacanja(GView.GetRowCellValue(GView.FocusedRowHandle, colZagID))

            Catch

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Clears first so that, if the lookup throws, the payment rows of the previous row are not
    ''' left beside the newly focused one.
    ''' </summary>
    Private Sub GView_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged

        If Not myLoading Then

            GCNacinPlacanja.DataSource = Nothing

            PopulateGridNacinaPlacanja(GView.GetRowCellValue(GView.FocusedRowHandle, colZagID))

        End If
    End Sub
    ''' <summary>
    ''' Binds the lookup used for the payment-method column, storing "VM" and showing "DM" in one
    ''' 100-wide column. It runs once from Load, and each further call would add another column.
    ''' </summary>
    Private Sub PopulateRepositoryNacinPlacanja()

        RepNacinPlacanja.DataSource = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()

        RepNacinPlacanja.ValueMember = "VM"
        RepNacinPlacanja.DisplayMember = "DM"
        Dim col As New LookUpColumnInfo("DM", "", 100)
        RepNacinPlacanja.Columns.Add(col)

    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Snimi_NP()

    End Sub
    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click

        Knjizi()

    End Sub
    ''' <summary>
    ''' The DataTable comes from classRMZag.PopulateGridNacinaPlacanjaShared for the given ZagID,
    ''' and the grid binds to its DefaultView.
    ''' </summary>
    Private Sub PopulateGridNacinaPlacanja(ZagID As Integer)

        dtNP = New DataTable("NP")

        dtNP = classRMZag.PopulateGridNacinaPlacanjaShared(ZagID)

        GCNacinPlacanja.DataSource = Nothing
        GCNacinPlacanja.DataSource = dtNP.DefaultView

    End Sub
    ''' <summary>
    ''' A new payment row starts with NP_RMZ_ID 0 and a zero amount, so rows not yet stored reach
    ''' the service with id 0.
    ''' </summary>
    Private Sub GVNacinPlacanja_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GVNacinPlacanja.InitNewRow

        Dim dr As DataRow = GVNacinPlacanja.GetDataRow(e.RowHandle)
        dr.Item("NP_RMZ_ID") = 0
        dr.Item("RMZ_UPLATA") = Decimal.Zero

    End Sub
    ''' <summary>
    ''' Sends the edited payment rows for the focused GControl row, with zagID 0 when no row is
    ''' focused. After success it reloads GControl so the rows show the saved amounts.
    ''' </summary>
    Private Sub Snimi_NP()

        Dim zagID As Integer = 0

        Dim NP_DS As New DataSet("DS")

        Try

            zagID = GView.GetRowCellValue(GView.FocusedRowHandle, colZagID)

        Catch

            zagID = 0

        End Try

        Dim strError As String = ""

        Dim vCloudRMServisiClient As New CloudRMServisi.CloudRMServisiClient
        vCloudRMServisiClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        vCloudRMServisiClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        vCloudRMServisiClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        ' This needs the payment grid to be bound, since its DataSource is cast to the DataView
        ' set by PopulateGridNacinaPlacanja. The rows are copied into a DataSet named "DS" for the
        ' service call.
        NP_DS.Tables.Add(CType(GVNacinPlacanja.DataSource, DataView).ToTable().Copy())

        Try

            vCloudRMServisiClient.FaktureNP_SnimiNP(gFirmaGUID, zagID, NP_DS, strError)

            If strError <> "" Then

                GlobalServiceMessage("FaktureNPForm-Snimi_NP", "Service:" & strError)
                vCloudRMServisiClient.Abort()

                Exit Sub

            Else

                vCloudRMServisiClient.Close()
                NP_DS.Dispose()

            End If

        Catch ex As Exception

            GlobalServiceMessage("FaktureNPForm-Snimi_NP", "Local:" & ex.Message)
            vCloudRMServisiClient.Abort()

            Exit Sub

        End Try

        PopulateGrid()

    End Sub
    ''' <summary>
    ''' Calls FaktureNP_Knjizi with the same three tree-row keys that PopulateGrid uses, then
    ''' refreshes the tree and grid and previews GKNaloziReport for that entry. It exits silently
    ''' when no tree row is focused.
    ''' </summary>
    Private Sub Knjizi()

        Dim strVN As String = ""
        Dim strNalog As String = ""
        Dim dtDatNalog As Date

        Try

            strVN = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_VN).ToString
            strNalog = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_NALOG).ToString
            dtDatNalog = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_DATNALOG)

        Catch

            Exit Sub

        End Try

        Dim strError As String = ""

        Dim vCloudRMServisiClient As New CloudRMServisi.CloudRMServisiClient
        vCloudRMServisiClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        vCloudRMServisiClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        vCloudRMServisiClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try

            vCloudRMServisiClient.FaktureNP_Knjizi(gFirmaGUID, strVN, strNalog, dtDatNalog, gLanguage, strError)

            If strError <> "" Then
                GlobalServiceMessage("FaktureNPForm_Knjizi", "Service:" & strError)
                vCloudRMServisiClient.Abort()
                Exit Sub
            Else
                vCloudRMServisiClient.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("FaktureNPForm_Knjizi", "Local:" & ex.ToString)
            vCloudRMServisiClient.Abort()
            Exit Sub
        End Try

        ' Setting myLoading stops the rebinding in PopulateNalozi from firing
        ' GViewTree_FocusedRowChanged and loading the grid twice.
        myLoading = True
        PopulateNalozi()
        GCNacinPlacanja.DataSource = Nothing
        PopulateGrid()
        myLoading = False

        ' Display the report.
        Dim report As DevExpress.XtraReports.UI.XtraReport = New GKNaloziReport("'" & strVN & "-" & strNalog & "-" & Year(dtDatNalog).ToString & "'", 1)

        Dim printTool1 As New DevExpress.XtraReports.UI.ReportPrintTool(report, False)

        printTool1.ShowRibbonPreview()
        ' Brings the preview window in front of this form after it opens.
        printTool1.PreviewRibbonForm.BringToFront()

    End Sub

End Class
