' Builds the report for one ID: the constructor fetches its data from the CloudGK service as the
' auto-login user, loads the first returned table into Izvjestaji1, then fills the court,
' city-and-date and user captions.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI

Public Class GKCesijeReport

    Public Sub New(ByVal ID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet
        Dim Proxy As New CloudGK.CloudGKClient()
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ds = Proxy.Cesije_Print(gFirmaGUID, ID)
            Proxy.Close()

            ' The table is renamed before Copy so the added copy is named CesijeDT.
            ds.Tables(0).TableName = "CesijeDT"
            Izvjestaji1.Tables.Clear()
            Izvjestaji1.Tables.Add(ds.Tables(0).Copy())
            ds.Dispose()
            Dim grad As String = GetFirma.GradIme
            Dim Sud As String = txtSud.Text & " " & grad
            txtSud.Text = Sud
            ' An empty result table throws here and falls to the Catch, so the captions below stay
            ' unset.
            txtGrad.Text = grad & ", " & FormatDateTime(CDate(ds.Tables(0).Rows(0).Item("DATUM")), DateFormat.ShortDate)

            txtCopyRight.Text = My.Application.Info.Copyright
            If GetFirma.DatumNaDokumentima Then
                ' The caption is the first name, the surname's first letter and a period, plus the
                ' current time when the firm wants dates on documents.
                txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
            Else
                txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If
        Catch ex As Exception
            Proxy.Abort()
        End Try
    End Sub

End Class
