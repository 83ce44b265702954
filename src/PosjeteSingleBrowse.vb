''' <summary>
''' Shows a grid of rows fetched from the CloudHotel web service for the current firm, and passes
''' the chosen row's values back to whoever assigned the callback field. On load, captions are set
''' through LR and then the grid is filled. Choosing a row happens through the save button, the
''' Enter key, or a left double-click on a data row, and all three go through Prenesi. Prenesi sends
''' nine focused-row cell values, each run through NullToPrazno, to the callback and closes the
''' form.
''' </summary>
Public Class PosjeteSingleBrowse
    ''' <summary>
    ''' Must be set before a row is chosen; if it stays Nothing, choosing a row does nothing and the
    ''' form stays open.
    ''' </summary>
    Friend PosjeteBrowseCallBack As PosjeteBrowseDelegat = Nothing
    Private Sub PosjeteSingleBrowse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGridView()
    End Sub
    Private Sub Resursi()
        Me.Text = LR(203, -1)
        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(2224, 0)
    End Sub
    Private Sub PopulateGridView()
        Dim dsLocal As New DataSet
        Dim svc As New CloudHotel.CloudHotelClient
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            dsLocal = svc.PosjeteSingleBrowse(gFirmaGUID)
            svc.Close()
        Catch ex As System.Net.WebException
            ' Abort rather than Close after a failure, since closing a faulted WCF channel throws.
            svc.Abort()
            GlobalServiceMessage("classObjekti-PopulateGrid", ex.ToString)
            ' On failure the grid keeps its current data source.
            Exit Sub
        Catch ex As Exception
            svc.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try
        Me.GControl.DataSource = Nothing
        ' Only the first table of the returned DataSet is shown.
        Me.GControl.DataSource = dsLocal.Tables(0)

        dsLocal.Dispose()
    End Sub
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Prenesi()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Prenesi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative handles belong to group or special rows, not data rows, so they are
            ' skipped.
            If e.RowHandle >= 0 Then
                Prenesi()
            End If
        End If
    End Sub
    Private Sub Prenesi()
        If GView.FocusedRowHandle >= 0 Then
            If PosjeteBrowseCallBack IsNot Nothing Then
                ' The nine values must stay in the parameter order of PosjeteBrowseDelegat.
                PosjeteBrowseCallBack.Invoke(NullToPrazno(GView.GetFocusedRowCellValue(colGost)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colNapomena)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colAdresa)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colDrzava)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colBrojDok)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colDatDok)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colSpol)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colDatRod)),
                                              NullToPrazno(GView.GetFocusedRowCellValue(colMjestoRod)))
                Me.Close()
            End If
        End If
    End Sub
End Class
