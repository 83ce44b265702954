''' <summary>
''' Lists the contract templates that a remote service returns for this firm and for the print type
''' in myPrint_Tip, and opens the chosen one for printing. On load, captions are set and the grid is
''' filled: each row gets a readable type name from its UT_TIP code before a copy of the table is
''' bound. Enter, a left double-click on a data row, or the &gt;&gt;&gt; button all go through
''' Nastavi. Nastavi passes the print settings and the focused row's ID and name to a
''' UgovoriTemplateSingle form, shows it, and closes this list.
''' </summary>
Public Class UgovoriTempleMedju
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Print type that the caller sets before the form loads; it filters the service query and is
    ''' passed on to the single-template form.
    ''' </summary>
    Friend myPrint_Tip As Short = 0
    Friend myPrint_Zags As String


    Private Sub UgovoriTempleMedju_Load(sender As Object, e As EventArgs) Handles Me.Load

        Resursi()

        PopulateGrid()

    End Sub
    Private Sub Resursi()
        Me.Text = "Template"

        colUT_ID.Caption = "ID"
        colUT_TIP.Caption = LR(938, -1)
        colTIPNAZIV.Caption = LR(938, -1)
        colUT_NAZIV.Caption = LR(336, -1)
        colUT_DATUM_VRIJEME.Caption = LR(261, -1)


        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = ">>>"

        Return

    End Sub
    Private Sub PopulateGrid()
        Dim myDts As New DataSet

        ' The client authenticates with the auto-login user and password and points at the
        ' resolved CloudAlati endpoint.
        Dim BLService = New CloudAlati.CloudAlatiClient
        BLService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BLService.ClientCredentials.UserName.Password = gAutoLoginPassword
        BLService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))


        Dim strSQL As String = String.Empty

        Try
            myDts = BLService.UT_PopulateMedju(gFirmaGUID, myPrint_Tip)

        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' The client is released on success and failure alike; after a failure the grid stays
            ' empty.
            If BLService.State = System.ServiceModel.CommunicationState.Faulted Then
                BLService.Abort()
            Else
                BLService.Close()
            End If

        End Try

        Dim i As Integer = 0
        ' With no rows returned, the loop is skipped and an empty grid is bound.
        For i = 0 To myDts.Tables(0).Rows.Count - 1
            myDts.Tables(0).Rows(i).Item("TIPNAZIV") = GetUgovorTemplateTipNaziv(CShort(myDts.Tables(0).Rows(i).Item("UT_TIP")))
        Next i

        ' Marks the filled-in TIPNAZIV values as unchanged, so the bound copy starts with no
        ' pending edits.
        myDts.AcceptChanges()
        GControl.DataSource = myDts.Tables(0).Copy
        myDts.Dispose()

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Nastavi()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Nastavi()
            Case Else

        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Nastavi()
        Else

        End If
    End Sub
    Private Sub Nastavi()
        If GView.RowCount = 0 Then
            Exit Sub
        End If

        If GView.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        ' Every value is set before Show, so the new form has them when it loads.
        Dim frmUI As New UgovoriTemplateSingle
        With frmUI
            .myPrint = True
            .myPrint_Tip = Me.myPrint_Tip
            .myPrint_Zags = Me.myPrint_Zags

            .myID = CInt(GView.GetFocusedRowCellValue(colUT_ID))
            .myPrint_Naziv = CStr(GView.GetFocusedRowCellValue(colUT_NAZIV))

            .Show()
            Me.Close()
            .BringToFront()

        End With

    End Sub

End Class
