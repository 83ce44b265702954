' Lets the user pick a year and month, loads a check of postings between RM and GK from the
' CloudGK web service into GridControl2, and opens a detail form for the focused row. Load sets
' the captions and fills both combos, and both loaders read those combos. PopulateGrids queries by
' company, year and month, while PopulateGridSimple queries by company and year. Each loader
' replaces the data source of the same grid. Service errors, whether returned as text or thrown,
' are shown in a message box and leave the grid unchanged.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils

Public Class AL_KontrolaRMGK
 
    Private Sub AL_KontrolaRMGK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCBOGodina()
        PopulateCBoMjesec()
    End Sub

    Private Sub Resursi()
        Me.Text = LR(2885, -1) & " - GK <-> RM"

        lblGodina.Text = LR(853, -1) & ":"
        lblMjesec.Text = LR(813, -1) & ":"

        btnPrikazi.Text = LR(1189, -1)

    End Sub

    Private Sub PopulateCBOGodina()
        For Each godina As Integer In NizGodina
            cboUserGodine.Properties.Items.Add(godina)
        Next

        ' The index is the current year minus 2010, so the current year is selected only when
        ' NizGodina starts at 2010 with consecutive years; fourteen years after 2010 gives index
        ' 14.
        cboUserGodine.SelectedIndex = Year(Now) - 2010
    End Sub

    Private Sub PopulateCBoMjesec()
        Dim i As Integer = 0

        For i = 1 To 12
            cboMjesec.Properties.Items.Add(i.ToString)
        Next

        ' Months are added as the text 1 to 12, so index 0 is month 1, which CInt in the loaders
        ' turns back into a number.
        cboMjesec.SelectedIndex = 0
    End Sub
    Private Sub PopulateGrids()
        Dim myCloudGK As New CloudGK.CloudGKClient
        myCloudGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudGK.ClientCredentials.UserName.Password = gAutoLoginPassword


        ' The credentials and the endpoint are both set before any call is made on the client.
        myCloudGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim SQL_Error As String = ""
        Dim myGodina As Integer
        Dim myMjesec As Integer

        Dim dataSet As New DataSet("DS")

        myGodina = CInt(cboUserGodine.Text)
        myMjesec = CInt(cboMjesec.Text)

        Try

            dataSet = myCloudGK.ProvjereKnjizenja_RM_GK3(gFirmaGUID, myGodina, myMjesec, SQL_Error)

            myCloudGK.Close()

            ' A non-empty SQL_Error after the call means the service reported a failure, and the
            ' grid keeps its previous data.
            If SQL_Error <> "" Then
                MsgBox(SQL_Error)
                Exit Sub
            End If

        Catch ex As Exception
            ' Abort is used rather than Close, because a faulted WCF channel cannot be closed
            ' cleanly.
            myCloudGK.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        GridControl2.DataSource = dataSet.Tables(0)
        dataSet.Dispose()
    End Sub

    Private Sub btnPrikazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrikazi.Click
        PopulateGrids()

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalji.Click

        ' The detail form is keyed by the focused row's VN, NALOG and nalog date, and it opens as
        ' a child of this form's MDI parent.
        Dim frmPregled = New AL_KontrolaRMGK2

        frmPregled.myVN = CStr(GridView2.GetFocusedRowCellValue(Me.col2_GKM_VN))
        frmPregled.myNALOG = CStr(GridView2.GetFocusedRowCellValue(Me.col2_GKM_NALOG))
        frmPregled.myDatNalog = CDate(GridView2.GetFocusedRowCellValue(Me.col2_GKM_DATNALOG))

        frmPregled.MdiParent = Me.MdiParent
        frmPregled.Show()
    End Sub

    Private Sub btnNalozi_Click(sender As Object, e As EventArgs) Handles btnNalozi.Click
        PopulateGridSimple()
    End Sub
    Private Sub PopulateGridSimple()
        Dim myCloudGK As New CloudGK.CloudGKClient
        myCloudGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudGK.ClientCredentials.UserName.Password = gAutoLoginPassword

        myCloudGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim SQL_Error As String = ""
        Dim myGodina As Integer
        Dim myMjesec As Integer

        Dim dataSet As New DataSet("DS")

        myGodina = CInt(cboUserGodine.Text)
        myMjesec = CInt(cboMjesec.Text)

        Try

            ' This service call takes the company and the year but no month.
            dataSet = myCloudGK.ProvjereKnjizenja_RM_GK2(gFirmaGUID, myGodina, SQL_Error)

            myCloudGK.Close()

            If SQL_Error <> "" Then
                MsgBox(SQL_Error)
                Exit Sub
            End If

        Catch ex As Exception
            myCloudGK.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        GridControl2.DataSource = dataSet.Tables(0)
        dataSet.Dispose()
    End Sub

End Class
