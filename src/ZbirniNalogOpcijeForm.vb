Imports System.ServiceModel
Imports System.Text

Public Class ZbirniNalogOpcijeForm

    ''' <summary>
    ''' Receives the quoted account list and the ceZadrziObrJed check state when Continue is
    ''' pressed; if it is Nothing, the form just closes.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing
    ''' <summary>
    ''' VN, NALOG and DATNALOG are passed to PopulateGridKontaPoNalogu during Load, so they must be
    ''' set before the form is shown.
    ''' </summary>
    Friend VN As String = ""
    Friend NALOG As String = ""
    Friend DATNALOG As Date = Nothing


    Private Sub ZbirniNalogOpcijeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGrid()
    End Sub

    Private Sub Resursi()
        Me.Text = LR(3205, -1)
        colKonto.Caption = LR(145, -1)
        colOpisKonta.Caption = LR(146, -1)
        btnIzlaz.Text = LR(15, 0)
        btnNastavi.Text = LR(580, 0)
    End Sub

    Private Sub PopulateGrid()
        Dim mDs As New DataSet("DS")

        ' A new client is built on each call, using the global auto-login credentials and the
        ' endpoint resolved for "CloudGK".
        Dim CloudGKWS As New CloudGK.CloudGKClient
        CloudGKWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudGKWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudGKWS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            mDs = CloudGKWS.PopulateGridKontaPoNalogu(gFirmaGUID, VN, NALOG, DATNALOG)
            CloudGKWS.Close()
        Catch webEx As Net.WebException
            CloudGKWS.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            CloudGKWS.Abort()
            GlobalServiceMessage("classGKDnevni-PopulateGrid", ex.ToString)
            Exit Sub
        End Try

        ' The grid is bound to a copy of the first table, so disposing the dataset afterwards does
        ' not affect it.
        GCKonta.DataSource = mDs.Tables(0).Copy
        mDs.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnNastavi_Click(sender As Object, e As EventArgs) Handles btnNastavi.Click
        Dim mSelectedKonta As String = ""
        Dim mDataRow As DataRow
        Dim SB As New StringBuilder

        ' Builds a comma-separated list of quoted K_KONTO values, e.g. selected 100 and 200 give
        ' '100','200'; with no selection it stays empty.
        For i As Integer = 0 To GVKonta.SelectedRowsCount - 1
            mDataRow = GVKonta.GetDataRow(GVKonta.GetSelectedRows(i))
            If SB.Length = 0 Then
                SB.Append("'" & mDataRow.Item("K_KONTO") & "'")
            Else
                SB.Append(",'" & mDataRow.Item("K_KONTO") & "'")
            End If
        Next
        If SB.Length > 0 Then mSelectedKonta = SB.ToString()

        If myCallBack IsNot Nothing Then
            myCallBack.Invoke(mSelectedKonta, ceZadrziObrJed.Checked)
        End If

        Me.Close()
    End Sub

End Class
