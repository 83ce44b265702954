' Form that lists archived summary orders for the current company, fetched from a remote service,
' and opens a chosen one in a separate child form. On load it sets captions from LR and then binds
' the service's first returned table to the grid. The Prikazi button and a double-click on a data
' row both pass that row's NAZ_ID to Pogledaj.
Imports LineWin.CloudRMServisi4
Imports System.ServiceModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors


Public Class NarudzbeZbirnaArhiva


    Private Sub NarudzbeZbirnaArhiva_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        ' Leaves without opening anything when the focused handle is Integer.MinValue, the grid's
        ' handle for no row, or the other special negative handle tested here.
        If GVArhiva.FocusedRowHandle = Integer.MinValue Or GVArhiva.FocusedRowHandle = -2147483646 Then Exit Sub

        Call Pogledaj(GVArhiva.GetFocusedRowCellValue(colNAZ_ID))
    End Sub

    Private Sub PopulateGrid()
        Dim DS As New DataSet("Zbirne")
        Dim client As New CloudRMServisi4.CloudRMServisi4Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try

            DS = client.ZbirneNar_ArhivaGrid(gFirmaGUID)

            client.Close()

            ' Only the first table of the DataSet is shown; with no tables the grid is emptied.
            If DS.Tables.Count > 0 Then
                GCArhiva.DataSource = DS.Tables(0)
            Else
                GCArhiva.DataSource = Nothing
            End If

        Catch ex As Exception
            ' On failure the channel is aborted rather than closed, and the grid keeps whatever
            ' source it had before.
            client.Abort()
            GlobalServiceMessage("ZbirneNarudzbeArhiva-PopulateGrid", ex.ToString)
        End Try

    End Sub

    Private Sub Resursi()

        Me.Text = "Zbirne narudžbe - Arhiva"
        Me.btnIzlaz.Text = LR(56, 0)
        Me.btnPrikazi.Text = LR(1189, 0)

        Me.colNAZ_DOK.Caption = LR(444, -1)
        Me.colNAZ_DATDOK.Caption = LR(445, -1)
        Me.colNAZ_NAPOMENA.Caption = LR(290, -1)

    End Sub

    Private Sub Pogledaj(narID As Int32)

        ' The new form shares this form's MDI parent and is flagged as archival.
        Dim frmZbirnaNarudzba = New NarudzbeDobavZbirna() With
        {
            .isArhivska = True,
            .MdiParent = Me.MdiParent,
            .myID = narID
        }
        frmZbirnaNarudzba.Show()



    End Sub

    Private Sub GCArhiva_DoubleClick(sender As Object, e As EventArgs) Handles GCArhiva.DoubleClick
        ' MousePosition is in screen coordinates, so it is converted to the grid's client space
        ' before hit-testing.
        Dim p As Point = (TryCast(sender, Control)).PointToClient(MousePosition)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVArhiva.CalcHitInfo(p)

        ' Negative handles, such as group rows or a click on empty space, are ignored.
        If info.RowHandle >= 0 Then
            Dim row As DataRow = GVArhiva.GetDataRow(info.RowHandle)
            If row IsNot Nothing Then
                Pogledaj(row.Item("NAZ_ID"))
            End If
        End If

    End Sub

End Class
