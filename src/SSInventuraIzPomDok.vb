' Lets the user pick one document for the current company from a grid and hands its ID back to
' whoever opened the form. On load, captions are set first, then the grid is filled from the
' CloudGK service. Save passes the focused row's ID to myCallBack and closes the form, while
' Cancel only closes it.
Imports LineWin.CloudGK
Imports LineWin.CloudMP
Imports DevExpress.Data.Mask
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.XtraEditors

Public Class SSInventuraIzPomDok
    Private Sub SSInventuraIzPomDok_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        PopulateGrid()
    End Sub
    Private Sub Resursi()
        Me.Text = LR(2931, -1)
        btnCancel.Text = LR(15, -1)
        btnSave.Text = LR(508, -1)

        ' fullscreen header ==========================================
        colPZ_DOK.Caption = LR(369, -1)
        colPZ_DATDOK.Caption = LR(261, -1)
        colPZ_NASLOV.Caption = LR(336, -1)
        colPZ_NAPOMENA.Caption = LR(290, -1)
        ' fullscreen header ==========================================
    End Sub
    Private Sub PopulateGrid()
        Dim sTable As DataTable
        Dim ws As New CloudGK.CloudGKClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' Only the first table of the returned DataSet is used; on any failure the channel is
            ' aborted, a message is shown and the grid stays unbound.
            sTable = ws.PopulateGRIDSSInventuraIzPomDok(gFirmaGUID).Tables(0)
            ws.Close()
        Catch ex As System.Exception
            ws.Abort()
            GlobalServiceMessage("SSInventura-PopulateGRIDZag", ex.ToString)
            Exit Sub
        End Try

        ' The grid is bound to a copy, so disposing the service table afterwards does not affect
        ' what is shown.
        GCDnevni.DataSource = sTable.Copy
        sTable.Dispose()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Prenesi()
    End Sub
    Private Sub Prenesi()
        ' The ID is read from whichever row has focus, converted with CStr and passed along with
        ' True.
        If Not myCallBack Is Nothing Then myCallBack.Invoke(CStr(GVDnevni.GetFocusedRowCellValue(colPZ_ID)), True)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The opener must assign this before Save; if it stays Nothing, Save just closes the form.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing

End Class
