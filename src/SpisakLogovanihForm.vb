' Lists the users logged in for the current firm, read from the CloudKorisnici service, and lets
' privileged users delete selected entries or all of them. On load, captions are set, the grid is
' filled, and both delete buttons are enabled only for admin or system-level rights. myPosiljalac
' picks the mode: 0 shows only entries expiring today or later and Cancel quits the application,
' while 1 shows every entry sorted by Expires descending and Cancel only closes the form. Deleting
' joins the selected user names, encrypts them, sends them to the service and reloads the grid.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data

Public Class SpisakLogovanihForm

    ''' <summary>
    ''' The caller sets this before showing the form. Any value other than 0 or 1 leaves the grid
    ''' unfiltered and the label unchanged, and makes Cancel close the form.
    ''' </summary>
    Friend myPosiljalac As Short = 0

    Private Sub SpisakLogovanihForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RESURSI()
        Call PopulateGrid()

        If myPosiljalac = 1 Then
            ' The sort is applied after PopulateGrid has bound the data.
            GView.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colExpires, ColumnSortOrder.Descending)})
        End If

        ' Or rather than OrElse means all three checks are always evaluated.
        If GetUser.IsAdmin Or GetUser.UserRights(gFirmaGUID).IsAdmin Or GetUser.UserRights(gFirmaGUID).Sistemski = -1 Then
            btnBrisi.Enabled = True
            btnBrisiSVE.Enabled = True
        Else
            btnBrisi.Enabled = False
            btnBrisiSVE.Enabled = False
        End If

    End Sub

    Private Sub PopulateGrid()

        Dim SpisakLogovanih As New DataTable
        Dim Proxy As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        With Proxy
            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = _
                New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))
            Try
                ' If this call fails, the table stays empty with no Expires column. In mode 0 the
                ' filter then throws, and the silent Catch leaves the grid's previous data in
                ' place.
                SpisakLogovanih = .SpisakLogovanihKorisnika(gFirmaGUID).Tables(0)
                .Close()
            Catch ex As Exception
                .Abort()
                WarningMessage("LOC:" & ex.ToString)
            End Try
        End With

        Try
            If myPosiljalac = 0 Then
                Dim vmar As New DataView(SpisakLogovanih)

                Dim dStartDatum As String
                Dim dGodina As Integer = Year(Now)
                Dim dMesec As Integer = Month(Now)
                Dim dDan As Integer = DateAndTime.Day(Now)
                ' The cutoff is midnight today, written in the invariant month-first form that
                ' DataView expressions parse. Entries that expired earlier today still pass.
                dStartDatum = String.Format(Globalization.CultureInfo.InvariantCulture.DateTimeFormat, "(Expires >=#{0}#)", New Date(dGodina, dMesec, dDan, 0, 0, 0))

                vmar.RowFilter = dStartDatum

                SpisakLogovanih.Dispose()
                ' ToTable copies the filtered rows into a new table, so the view and the
                ' unfiltered source can be disposed.
                SpisakLogovanih = vmar.ToTable
                vmar.Dispose()
            End If

            GCC.DataSource = SpisakLogovanih
        Catch
        End Try
        SpisakLogovanih.Dispose()
    End Sub

    Private Sub RESURSI()

        Text = LR(577, -1)

        If myPosiljalac = 0 Then
            ' In mode 0 the label stacks three resource strings on separate lines.
            lblTIP.Text = LR(734, -1) & vbNewLine & LR(578, -1) & vbNewLine & LR(735, -1)
        ElseIf myPosiljalac = 1 Then
            lblTIP.Text = LR(577, -1)
        End If

        btnOtkazi.Text = LR(15, 0)
        btnBrisi.Text = LR(2759, 0)
        btnBrisiSVE.Text = LR(2759, 0) & " Sve"

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        If myPosiljalac = 0 Then
            Try
                ' End stops the process at once, whether Application.Exit returns or throws.
                Application.Exit()
                End
            Catch
                End
            End Try
        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        _BRISI()
    End Sub

    Private Sub btnBrisiSVE_Click(sender As Object, e As EventArgs) Handles btnBrisiSVE.Click
        ' Selecting every row sends _BRISI down the multi-row path, unless the grid holds only one
        ' row.
        GView.SelectAll()
        _BRISI()
    End Sub

    Private Sub _BRISI()

        ' This repeats the permission check, because both delete buttons share the same enabled
        ' state.
        If btnBrisi.Enabled = False Then Exit Sub

        If GView.RowCount = 0 Then
            Exit Sub
        Else
            ' A focused row is required, even though the names are taken from the selection.
            If GView.FocusedRowHandle < 0 Then
                Exit Sub
            Else
                Dim user As String = String.Empty
                Dim i As Integer = CType(GView, ColumnView).SelectedRowsCount

                If i = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                Else
                    If i > 1 Then 'Multi Selektovano - DevExpress GRID
                        Dim selRows() As Integer = CType(GView, ColumnView).GetSelectedRows
                        ' i is reused as the loop counter. Names are joined with "|", so rows ana
                        ' and marko give "ana|marko". A blank first name is replaced by the next
                        ' one.
                        For i = 0 To selRows.Length - 1
                            Dim w As Integer = selRows(i)

                            Dim nSTR As String = GView.GetRowCellValue(w, colUserName)
                            If String.IsNullOrWhiteSpace(user) Then
                                user = nSTR
                            Else
                                user = user & "|" & nSTR
                            End If
                        Next
                    Else
                        ' With one row selected, the name is read from the selected row.
                        Dim nSTR As String = GView.GetRowCellValue(CType(GView, ColumnView).GetSelectedRows(0), colUserName)
                        user = nSTR
                    End If
                End If

                Dim b0 As String = String.Empty
                ' The value left in b0 after the call is prepended to the ciphertext before
                ' sending.
                Dim tUser As String = EncryptString(user, b0)
                tUser = b0 & tUser

                With New lorneTra.Cloud.Korisnici.CloudKorisniciClient
                    With .ClientCredentials
                        .UserName.UserName = gAutoLoginKorisnik
                        .UserName.Password = gAutoLoginPassword
                    End With

                    .Endpoint.Address = _
                        New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))
                    Try
                        .ObrisiStareKorisnike(gFirmaGUID, tUser)
                        .Close()
                        ' The grid reloads only after the delete succeeds.
                        Call PopulateGrid()
                    Catch ex As Exception
                        .Abort()
                        WarningMessage("LOC:" & ex.ToString)
                    End Try
                End With
            End If
        End If

    End Sub

End Class
