' Runs only while the program is online: Load puts today's short date in the grid caption and
' fills the grid with the first table of the service's answer. Any failure of the call leaves the
' grid as it was. A double-click then opens the to-do window under the form given to the
' constructor, or raises the one already open.
Imports System.ServiceModel

''' <summary>
''' Panel kontrolne ploce (DashboardForm): obaveze prijavljenog korisnika iz Dashboard_ToDoList;
''' dvoklik otvara ToDoForm u glavnom prozoru koji je dat konstruktoru.
''' </summary>
Public Class ucToDo

    Private myMainForm As Form

    Public Sub New(ByVal GlavnaForma As Form)
        InitializeComponent()
        myMainForm = GlavnaForma
    End Sub

    Private Sub ucToDo_Load(sender As Object, e As EventArgs) Handles Me.Load
        GView.OptionsView.ShowViewCaption = True
        ' The date is taken once, at load, so calling PopulateToDo again later does not change the
        ' caption.
        GView.ViewCaption = "ToDo " & FormatDateTime(Now, DateFormat.ShortDate)
        PopulateToDo()
    End Sub

    Friend Sub PopulateToDo()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Try
            Dim xws As New CloudDashboard.CloudDashboardClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDashboard"))
            Dim ds As DataSet = xws.Dashboard_ToDoList(gFirmaGUID, CStr(GetUser.UserID))
            xws.Close()
            ' Only the first table is shown; an empty or missing answer keeps the rows already
            ' bound.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' The dashboard stays usable without this panel's rows.
        End Try
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' RowClick fires for single clicks too, so anything under two clicks is ignored.
        If e.Clicks < 2 Then Exit Sub
        ' fToDo lives outside this class, so every panel shares one window and reuses it while it
        ' is set.
        If fToDo Is Nothing Then
            fToDo = New ToDoForm
            fToDo.MdiParent = myMainForm
            fToDo.Show()
        Else
            fToDo.BringToFront()
        End If
    End Sub

End Class
