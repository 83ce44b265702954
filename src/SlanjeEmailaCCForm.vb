' Lets the user pick recipients for an email, either by ticking partners that have an email
' address or by typing addresses separated by semicolons, and returns a To address plus a
' semicolon-joined copy list. On load the form fills the grid from the partner table and
' optionally pre-fills the typed field from PartnerToEmail. On continue it validates both sources,
' shows skipped partners in a note window, passes the result to whichever callbacks are set, and
' closes with DialogResult OK. The callbacks and PartnerToEmail must be set before the form is
' shown, because Load reads them.
Imports DevExpress.XtraEditors

Public Class SlanjeEmailaCCForm


    ''' <summary>
    ''' Check-mark selection over GView. It is created in PopulateGrid, and btnNastavi_Click reads
    ''' the ticked rows from it.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    Dim bDodaoSelect As Boolean = False

    Dim isLoading As Boolean
    Friend PartnerToEmail As String

    ''' <summary>
    ''' Receives (To, copy list) when the user continues. It is invoked only if it was set.
    ''' </summary>
    Private _SetEmailCallBack As SetPartnerDelegat

    Public WriteOnly Property SetEmailCallBack() As SetPartnerDelegat
        Set(value As SetPartnerDelegat)
            _SetEmailCallBack = value
        End Set
    End Property
    ''' <summary>
    ''' Second callback, receiving (To, copy list, "1" or "0" from cePonovi, empty string). Setting
    ''' it also makes the cePonovi check box visible on load.
    ''' </summary>
    Friend SetEmailCallBack2 As SetCetiriStringaDelegat = Nothing
    Private Sub SlanjeEmailaCCForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateGrid()
        ' The pre-filled text is parsed like typed input, so its first valid address becomes the
        ' To address.
        If PartnerToEmail <> "" Then txtPosaljiSlobodno.Text = PartnerToEmail

        isLoading = False
        If Not SetEmailCallBack2 Is Nothing Then
            cePonovi.Visible = True
        End If
    End Sub

    Private Sub PopulateGrid()
        Dim oCloudKorisnici As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        oCloudKorisnici.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oCloudKorisnici.ClientCredentials.UserName.Password = gAutoLoginPassword
        oCloudKorisnici.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))
        Dim zippedByteArray As Byte() = Nothing
        Try
            ' The service returns the firm's users as a compressed byte array. On failure the
            ' client is aborted rather than closed, the error is reported, and the array stays
            ' Nothing, so the unzip step below is skipped.
            zippedByteArray = oCloudKorisnici.GetAllUsersForFirma(gFirmaGUID)
            oCloudKorisnici.Close()
        Catch ex As Exception
            oCloudKorisnici.Abort()
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)
        End Try


        Dim dsEmailovi As New DataSet("Emailovi")
        If Not zippedByteArray Is Nothing Then
            UnZip_MS_HDD(New IO.MemoryStream(zippedByteArray))
        End If
        Dim dt As New DataTable

        ' The grid shows partner rows from PopulateGridLINQ, not the service result.
        dt = classPartneri.PopulateGridLINQ()

        Dim dv1 As New DataView(dt)
        ' Copies only rows whose P_EMAIL is not the empty string into a new table. The view is
        ' then discarded and the copy is bound to the grid.
        dv1.RowFilter = "P_EMAIL<>''"
        dt.Dispose()
        dt = dv1.ToTable
        dv1.Dispose()
        GControl.DataSource = dt
        ' The selection column is placed first, at a fixed 30-pixel width, so it stays visible
        ' when ColumnAutoWidth resizes the other columns.
        selektiranO = New GridCheckMarkSelection(GView, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0
        selektiranO.CheckMarkColumn.Width = 30
        selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
        dt.Dispose()

        GView.OptionsView.ColumnAutoWidth = True
    End Sub

    Private Sub Resursi()

        ' Texts come from LR by resource id. The window title is also reused as the header label.
        Me.Text = LR(277, -1) & " " & LR(1328, -1)
        lblTIP.Text = Me.Text

        btnIzlaz.Text = LR(15, 0)
        btnNastavi.Text = LR(580, 0)
        colP_SIFRA.Caption = LR(181, -1)
        colP_NAZIV.Caption = LR(251, -1)
        colG_GRADIME.Caption = LR(252, -1)
        colP_EMAIL.Caption = LR(277, -1)
        colP_TIPNAZIV.Caption = LR(257, -1)
        colP_TIPPARTNERA.Caption = LR(2637, -1)
        lblPosaljiSlobodno.Text = LR(2979, -1) & " ;)"


    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnNastavi_Click(sender As Object, e As EventArgs) Handles btnNastavi.Click
        Dim i As Int32 = 0
        Dim stEmailsCC As New System.Text.StringBuilder
        Dim stError As New System.Text.StringBuilder
        Dim stStatus As String = ""
        Dim stEmailTo As String = ""
        Dim stEmailCC As String = ""
        If txtPosaljiSlobodno.Text <> "" Then
            Try
                Dim strArrayCC As String() = txtPosaljiSlobodno.Text.Split(";"c)
                For i = 0 To strArrayCC.Length - 1
                    If i = 0 Then
                        If IsValidEmail(strArrayCC(0).ToString.Trim) Then
                            stEmailTo = strArrayCC(0).ToString.Trim
                        End If
                    Else
                        If stEmailCC = "" Then
                            If IsValidEmail(strArrayCC(i).ToString.Trim) Then
                                stEmailCC = strArrayCC(i).ToString.Trim
                            End If
                        Else
                            If IsValidEmail(strArrayCC(i).ToString.Trim) Then
                                stEmailCC = stEmailCC & ";" & strArrayCC(i).ToString.Trim
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception
                ' Only the To address is reset on an exception. Copy addresses gathered before the
                ' failure are kept.
                stEmailTo = ""
            End Try
        End If



        ' Partner rows are processed in selection order. A row with an empty email or one that
        ' IsValidEmail rejects adds a line naming the partner to stError instead of an address.
        If selektiranO.SelectedCount > 0 Then

            For i = 0 To selektiranO.SelectedCount - 1
                Dim selRow As DataRow = DirectCast(selektiranO.GetSelectedRow(i), DataRowView).Row

                If NullToPrazno(selRow("P_EMAIL")) <> "" Then
                    If IsValidEmail(selRow("P_EMAIL")) Then
                        'OK 
                        If stEmailsCC.Length = 0 Then
                            If stEmailTo = "" Then
                                If IsValidEmail(selRow("P_EMAIL").ToString.Trim) Then
                                    stEmailTo = selRow("P_EMAIL").ToString.Trim
                                End If
                            End If
                            If IsValidEmail(selRow("P_EMAIL").ToString.Trim) Then
                                stEmailsCC.Append(selRow("P_EMAIL").ToString.Trim)
                            End If
                        Else
                            If IsValidEmail(selRow("P_EMAIL").ToString.Trim) Then
                                stEmailsCC.Append(";" & selRow("P_EMAIL").ToString.Trim)
                            End If
                        End If
                    Else
                        stError.AppendLine(LR(706, -1) & " " & LR(2744, -1) & " " & selRow("P_NAZIV"))
                    End If
                Else
                    stError.AppendLine(LR(1327, -1) & " " & LR(2744, -1) & " " & selRow("P_NAZIV"))
                End If

            Next


        End If
        ' Typed copy addresses go after the partner addresses. The separator is added only when
        ' partner addresses were added.
        If stEmailCC <> "" Then
            If stEmailsCC.Length > 0 Then
                stEmailsCC.Append(";" & stEmailCC)
            Else
                stEmailsCC.Append(stEmailCC)
            End If
        End If
        ' Skipped partners are listed to the user, but sending continues with the valid addresses.
        stStatus = stError.ToString
        If Not String.IsNullOrEmpty(stStatus) Then
            MyNotePad(stStatus)
        End If

        Dim stEmailToCF As String = ""
        stEmailToCF = stEmailsCC.ToString.Trim
        ' Both callbacks receive the same trimmed To and copy strings. Either may be empty when
        ' nothing valid was entered or ticked.
        If Not _SetEmailCallBack Is Nothing Then

            _SetEmailCallBack.Invoke(stEmailTo.Trim, stEmailToCF.Trim)
        End If
        If Not SetEmailCallBack2 Is Nothing Then
            Dim bPonovi As String = "0"
            If cePonovi.Checked Then
                bPonovi = "1"
            End If
            SetEmailCallBack2.Invoke(stEmailTo.Trim, stEmailToCF.Trim, bPonovi, "")
        End If
        ' Setting DialogResult closes a modal form and reports OK to the caller after the
        ' callbacks have already run.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GControl.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            ' SendKeys => fokus u GridControl-u je na FocusedCellu, šaljemo mu Tab
            SendKeys.SendWait("{TAB}")
            e.Handled = True ' signalizira da je već obrađen, tj. da nema dalje metoda
        End If
    End Sub
End Class
