' Keeps a list of materials (ID, name, unit) that it loads from the CloudBuild service into a
' grid. The user can add, edit, delete and print entries, or pick a row and pass it back through a
' callback. LockBasicWindow switches between the grid view and a locked edit panel; while locked,
' the print button saves and the exit button cancels. Novi and Izmjeni set isNew and myRowIndex,
' which Snimi later reads to send the row to the service and then update the bound DataTable. Each
' service call builds its own client with the stored credentials, closes it on success and aborts
' it on an exception.
Imports System.IO
Imports DevExpress.XtraPrinting

Public Class BuildMaterijalSifrarnnik
    ''' <summary>
    ''' Novi sets this to True and Izmjeni to False; Snimi reads it to choose between a fresh row
    ''' and the focused row, and LockBasicWindow reads it to choose where focus goes on unlock.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Grid row handle of the row being edited or deleted; Novi sets it to 0, and Snimi replaces
    ''' that with the located handle of the added row.
    ''' </summary>
    Private myRowIndex As Integer

    ''' <summary>
    ''' True while the edit panel is shown; it changes what the print and exit buttons do.
    ''' </summary>
    Private isLockedWindow As Boolean = False
    ''' <summary>
    ''' Caption captured in Resursi so LockBasicWindow can restore it in both modes.
    ''' </summary>
    Private MyTip2 As String = ""
    ''' <summary>
    ''' When this is 0, Enter and double-click open the row for editing; any other value hands the
    ''' row to the callback through Prenesi.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum = VrstaPozivaEnum.BezOznake

    Private _SetMaterijalCallBack As SetMaterijalDelegat
    ''' <summary>
    ''' Receives ID, name and unit in Prenesi; if it is never set, choosing a row does nothing.
    ''' </summary>
    Public WriteOnly Property SetMaterijalCallBack As SetMaterijalDelegat
        Set(ByVal value As SetMaterijalDelegat)
            _SetMaterijalCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Captions are set before loading, and buttons are updated last so they match the row count
    ''' even when PopulateGrid exits early on an error.
    ''' </summary>
    Private Sub BuildMaterijalSifrarnnik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetHourGlass(True)

        Call Resursi()
        Call PopulateGrid()

        Call SetHourGlass(False)
        Call ButtonsEnabled()
    End Sub

    Private Sub Resursi()

        Me.Text = LR(1342, -1)

        Me.lblTIP.Text = LR(2182, -1)
        MyTip2 = Me.lblTIP.Text

        Me.xTP1.Text = LR(281, -1) 'XtraTabPage1
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)

        Me.col_MaterijalID.Caption = LR(181, -1)
        Me.col_Naziv.Caption = LR(336, -1) 'Naziv
        Me.col_JM.Caption = LR(1073, -1)

        Me.lblMaterijalID.Text = LR(181, -1)
        Me.lblNaziv.Text = LR(336, -1) ' Naziv
        Me.lblJM.Text = LR(1073, -1)
    End Sub

    ''' <summary>
    ''' Edit, delete and print need at least one row; Izmjeni and Brisi check these Enabled flags,
    ''' so an empty grid also blocks the keyboard and double-click paths.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If Me.GView.RowCount = 0 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnPrintaj.Enabled = False
        Else
            Me.btnIzmjeni.Enabled = True
            Me.btnBrisi.Enabled = True
            Me.btnPrintaj.Enabled = True
        End If

        Dim isBlock As Boolean = GetUser.UserRights(gFirmaGUID).mnuBuild = 1 Or gOnlineOffLine = OnlineOffLine.OffLine
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Call Novi()
    End Sub
    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' While locked, this button's caption is Save and it stores the edit instead of printing.
        If Me.isLockedWindow Then
            Call Snimi()
        Else
            Call Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' While locked, exit acts as cancel: the panel closes without saving and the grid returns.
        If Me.isLockedWindow Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
            Call ButtonsEnabled()
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = 0 Then
                    Izmjeni()
                Else
                    Call Prenesi()
                End If
            Case Keys.Delete
                Call Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a row with a non-negative handle counts, so clicks on group
        ' or other special rows are ignored.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If VrstaPoziva = 0 Then
                    Izmjeni()
                Else
                    Call Prenesi()
                End If
            End If
        End If
    End Sub

    'LOCK
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        ' True hides the grid and the add, edit and delete buttons, shows the tab control at a
        ' fixed position and turns print into Save and exit into Cancel; False restores the grid
        ' mode.
        If ulaz Then
            Me.isLockedWindow = True
            Me.lblTIP.Text = MyTip2
            Me.xTC.Location = New Point(12, 95)

            Me.GControl.Visible = False
            Me.xTC.Visible = True
            Me.btnNovi.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False

            ' Forced on because ButtonsEnabled disables it when the grid is empty, yet Save is
            ' still needed when adding into an empty list.
            Me.btnPrintaj.Enabled = True
            Me.btnPrintaj.Text = LR(162, 0) ' Sacuvaj
            Me.btnIzlaz.Text = LR(15, 0) ' Otkazi

        Else
            Me.isLockedWindow = False
            Me.lblTIP.Text = MyTip2
            Me.GControl.Visible = True
            Me.xTC.Visible = False
            Me.btnNovi.Visible = True
            Me.btnIzmjeni.Visible = True
            Me.btnBrisi.Visible = True

            Me.btnPrintaj.Text = LR(160, 0)
            Me.btnIzlaz.Text = LR(56, 1)

            ' After cancel or save, focus returns to the New button after an add and to the grid
            ' after an edit.
            If Me.isNew Then
                Me.btnNovi.Focus()
            Else
                Me.GControl.Focus()
            End If
        End If
    End Sub

    Private Sub ClearFields()
        Me.txtMaterijalID.Text = ""
        Me.txtNaziv.Text = ""
        Me.txtJM.Text = ""
    End Sub

    ''' <summary>
    ''' Does nothing without a focused data row, a callback or a non-empty ID; on success it sets
    ''' DialogResult to OK, which closes the form when it was shown modally.
    ''' </summary>
    Private Sub Prenesi()
        If Me.GView.FocusedRowHandle >= 0 Then

            If _SetMaterijalCallBack Is Nothing Then Exit Sub

            Dim tmpMaterijalID As String

            tmpMaterijalID = NullToPrazno(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, col_MaterijalID))
            If tmpMaterijalID = "" Then Exit Sub

            Dim tmpNaziv As String = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_Naziv).ToString
            Dim tmpJM As String = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_JM).ToString

            _SetMaterijalCallBack(tmpMaterijalID, tmpNaziv, tmpJM)

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    ''' <summary>
    ''' Index 0 is only a placeholder; Snimi looks up the real handle once the new row has been
    ''' added.
    ''' </summary>
    Private Sub Novi()
        If Me.btnNovi.Enabled Then
            Call LockBasicWindow(True) ' Zakljucavamo osnovni prozor

            Call ClearFields()
            Me.txtMaterijalID.Focus()
            Me.isNew = True
            Me.myRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Guarded by the Enabled flag because Enter and double-click also land here; the row handle is
    ''' stored so Snimi edits that same DataRow.
    ''' </summary>
    Private Sub Izmjeni()
        ' Ovdje treba Row Index iz Griida
        If Me.btnIzmjeni.Enabled Then
            Dim tmpMaterijalID As String = NullToPrazno(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, col_MaterijalID))
            If tmpMaterijalID = "" Or Me.GView.FocusedRowHandle < 0 Then Exit Sub

            Call ClearFields()
            Call LockBasicWindow(True) ' Zakljucavamo osnovni prozor

            Me.isNew = False
            Me.myRowIndex = Me.GView.FocusedRowHandle

            Me.txtMaterijalID.Text = tmpMaterijalID
            Me.txtNaziv.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_Naziv)
            Me.txtJM.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_JM)

            Me.txtMaterijalID.Select()
            Me.txtMaterijalID.Focus()
        End If
    End Sub

    ' PRINTANJE
    Private Sub Printaj()
        ' The three footer strings fill the left, centre and right footer cells; "[Page # of Pages
        ' #]" is replaced by DevExpress with page numbers.
        Dim PrintFirmaIme As String = "Line.System - " & GetFirma.FirmaIme
        Dim PrintNaziv As String = LR(109, -1)

        Dim PrintYear As String = My.Application.Info.Copyright
        Dim numberOfPagesSTR As String = "[Page # of Pages #]"
        Dim PrintUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' Whether the print timestamp follows the user's name depends on a company setting.
        If GetFirma.DatumNaDokumentima Then
            PrintUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            PrintUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim ph As PageHeaderFooter
        ' Header and footer are cleared first so repeated prints don't pile up footer entries.
        ph = TryCast(Me.PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ph.Header.Content.Clear()
        ph.Footer.Content.Clear()
        ph.Footer.Content.AddRange(New String() {PrintYear, numberOfPagesSTR, PrintUser})
        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub PrintableComponentLink1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        ' The title box starts at a quarter of the page width plus 40 and is half a page wide,
        ' using integer division; for a width of 800 that gives x = 240 and width = 400, with
        ' centred text.
        Dim brick As TextBrick

        ' Centrirani Naziv dokumenta
        brick = e.Graph.DrawString(LR(148, -1) & " - " & LR(109, -1), System.Drawing.Color.Navy, New System.Drawing.RectangleF((e.Graph.ClientPageSize.Width \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        brick.Font = New System.Drawing.Font("Tahoma", 14, FontStyle.Bold)
        brick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        ' The company name goes at the top-left in a 150 by 25 box.
        brick = e.Graph.DrawString(GetFirma.FirmaIme, System.Drawing.Color.Black, New System.Drawing.RectangleF(0, 0, 150, 25), BorderSide.None)
        brick.Font = New System.Drawing.Font("Tahoma", 8.25!, FontStyle.Regular)
        brick.StringFormat = New BrickStringFormat(StringAlignment.Near)

    End Sub

    'KONTROLE
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As System.EventArgs) Handles txtMaterijalID.GotFocus, txtNaziv.GotFocus, txtJM.GotFocus, txtNaziv.GotFocus
        ' Selecting all the text on focus lets typing replace the old value; the call is
        ' late-bound on sender.
        sender.SelectAll()
    End Sub

    'DATABASE
    Private Sub PopulateGrid()

        ' The service returns the data as a zipped byte buffer; on any exception the grid keeps
        ' its previous source and the method exits.
        Dim myDS As New DataSet
        Dim myCloudM As New CloudBuild.CloudBuildClient

        myCloudM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudM.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim Opis As String = String.Empty
        Dim zipBuffer() As Byte
        Try
            zipBuffer = myCloudM.Materijal_PopulateGrid_Byte(gFirmaGUID, Opis)
            myCloudM.Close()

            ' Non-blank text in Opis after the call is shown as a warning, but the data is still
            ' loaded.
            If String.IsNullOrWhiteSpace(Opis) = False Then
                Call WarningMessage(Opis)
            End If
        Catch myEx As Net.WebException
            myCloudM.Abort()
            Call GlobalServiceMessage("BuildMaterijalSifrarnik-PopulateGrid", myEx.ToString)
            Exit Sub
        Catch ex As Exception
            myCloudM.Abort()
            Call WarningMessage(Opis & " " & ex.ToString)
            Exit Sub
        End Try

        myDS = UnZip_MS_HDD(New MemoryStream(zipBuffer))

        ' Brisi and Snimi later edit this table directly through GControl.DataSource, so the grid
        ' must stay bound to a DataTable.
        Me.GControl.DataSource = myDS.Tables(0)

        myDS.Dispose()

        Call ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Removes the focused row from the grid only after the user confirms and the service accepts.
    ''' Deleting handle 3 then selects handle 2; deleting handle 0 selects nothing.
    ''' </summary>
    Private Sub Brisi()

        If Me.btnBrisi.Enabled Then
            Dim tmpMaterijalID As String
            tmpMaterijalID = ""
            tmpMaterijalID = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, col_MaterijalID)
            If NullToPrazno(tmpMaterijalID) = "" Then
                Exit Sub
            Else
                Me.myRowIndex = Me.GView.FocusedRowHandle
            End If

            ' ShowYesNo reports its answer through the global gYesNo checked next.
            ShowYesNo(LR(2362, -1) & " " & tmpMaterijalID, "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If

            Dim tmpStatus As String = String.Empty
            Dim myCloudM As New CloudBuild.CloudBuildClient

            myCloudM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myCloudM.ClientCredentials.UserName.Password = gAutoLoginPassword
            myCloudM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))

            Dim Opis As String = String.Empty
            Try
                tmpStatus = myCloudM.Materijal_Brisi(gFirmaGUID, tmpMaterijalID)
                myCloudM.Close()

                ' A non-empty status means the service refused the delete, so the row stays in the
                ' grid.
                If String.IsNullOrWhiteSpace(tmpStatus) = False Then
                    Call WarningMessage(tmpStatus)
                    Exit Sub
                End If
            Catch myEx As Net.WebException
                myCloudM.Abort()
                Call GlobalServiceMessage("BuildMaterijalSifrarnik-Brisi", myEx.ToString)
                Exit Sub
            Catch ex As Exception
                myCloudM.Abort()
                Call WarningMessage(Opis & " " & ex.ToString)
                Exit Sub
            End Try

            Me.GControl.DataSource.Rows.Remove(Me.GView.GetDataRow(Me.myRowIndex))
            If (Me.myRowIndex > 0 And CType(Me.GControl.DataSource, DataTable).Rows.Count > 0) Then
                Me.GView.SelectRow(Me.myRowIndex - 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks ID, name and unit in that order; the header line is added once and focus goes to the
    ''' first empty box. With only the name and unit empty, the message lists both labels and focus
    ''' goes to txtNaziv.
    ''' </summary>
    Private Sub Snimi()
        Dim tmpStatus As String = ""
        Dim Kontrola As Control = Nothing

        If Me.txtMaterijalID.Text = "" Then
            tmpStatus = LR(176, -1) & vbNewLine
            tmpStatus &= " - " & Me.lblMaterijalID.Text & vbNewLine
            Kontrola = Me.txtMaterijalID
        End If

        If Me.txtNaziv.Text = "" Then
            If tmpStatus = "" Then
                tmpStatus = LR(176, -1) & vbNewLine
                Kontrola = Me.txtNaziv
            End If
            tmpStatus &= " - " & Me.lblNaziv.Text & vbNewLine
        End If

        If Me.txtJM.Text = "" Then
            If tmpStatus = "" Then
                tmpStatus = LR(176, -1) & vbNewLine
                Kontrola = Me.txtJM
            End If
            tmpStatus &= " - " & Me.lblJM.Text & vbNewLine
        End If

        ' Nema duplikata, jer MaterijalID je PK
        If tmpStatus <> "" Then
            Call WarningMessage(tmpStatus & vbNewLine & LR(352, -1))
            Kontrola.Focus()
            Exit Sub
        End If

        Dim NewRow As System.Data.DataRow

        ' A new row is created from the table schema but added only after the service succeeds, so
        ' a failure leaves the table unchanged.
        If Me.isNew Then
            NewRow = Me.GControl.DataSource.NewRow()
        Else
            NewRow = Me.GView.GetDataRow(Me.myRowIndex)
            ' Accepting first makes the current values the originals, so RejectChanges on any
            ' failure path below restores the row as it was before the edit.
            NewRow.AcceptChanges()
        End If

        NewRow("MAT_ID") = Me.txtMaterijalID.Text
        NewRow("MAT_Naziv") = Me.txtNaziv.Text
        NewRow("MAT_JM") = Me.txtJM.Text

        Dim tmpRezultat As String = String.Empty
        Dim myCloudM As New CloudBuild.CloudBuildClient

        myCloudM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudM.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim Opis As String = String.Empty
        Try
            ' The row is packaged with Drow_DS together with the new-or-edit flag; blank text back
            ' means success.
            tmpRezultat = myCloudM.Materijal_Snimi(gFirmaGUID, Me.isNew, Drow_DS(NewRow, True))
            myCloudM.Close()
            If String.IsNullOrWhiteSpace(tmpRezultat) = False Then
                Call WarningMessage(tmpRezultat)
                If Not Me.isNew Then NewRow.RejectChanges()
                Exit Sub
            End If
        Catch myEx As Net.WebException
            myCloudM.Abort()
            If Not Me.isNew Then NewRow.RejectChanges()
            Call GlobalServiceMessage("BuildMaterijalSifrarnik-Snimi", myEx.ToString)
            Exit Sub
        Catch ex As Exception
            myCloudM.Abort()
            If Not Me.isNew Then NewRow.RejectChanges()
            Call WarningMessage(Opis & " " & ex.ToString)
            Exit Sub
        End Try

        If Me.isNew Then
            Me.GControl.DataSource.Rows.Add(NewRow)
            ' The added row's handle isn't known in advance, so it is found by its ID starting
            ' from handle 0.
            Me.myRowIndex = Me.GView.LocateByValue(0, col_MaterijalID, Me.txtMaterijalID.Text)
        End If

        ' The saved row is selected and focused before the window unlocks and the buttons are
        ' recomputed for the new row count.
        Me.GView.SelectRow(Me.myRowIndex)
        Me.GView.FocusedRowHandle = Me.myRowIndex
        Call Sviraj("STAVKA")

        Call LockBasicWindow(False)
        Call ButtonsEnabled()
    End Sub
End Class
