' The form shows a grid of records loaded from a remote web service through DevExpress controls,
' and lets the user add, edit, delete and print them. Load fills the grid first, then the partner
' lookup, the options combo and the MRU editors, which read their items from the grid's table.
' Editing hides the grid behind the xTC panel through LockBasicWindow; while isLockedWindow is
' true, btnPrintaj saves through Snimi and btnIzlaz cancels back to the grid. myID carries the
' record being edited, with -1 meaning a new one. Each service call builds a fresh client with the
' stored credentials and endpoint, then closes or aborts it in Finally.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraNavBar
Imports System
Imports System.Data
Imports System.IO
Imports DevExpress
Imports DevExpress.XtraExport
Imports DevExpress.XtraEditors
Imports DevExpress.Xpo
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraPrinting

Public Class CRMVitrineForm
    ''' <summary>
    ''' isLoading keeps the options combo handler from acting during Load. isLockedWindow records
    ''' whether the edit panel is showing and changes what the print and exit buttons do. isNew
    ''' picks the focus target in LockBasicWindow.
    ''' </summary>
    Dim isLockedWindow, isNew, isLoading As Boolean
    ''' <summary>
    ''' Row handle of the row being edited or deleted. Novi and Brisi reset it to 0, and Brisi uses
    ''' it to move focus after a delete.
    ''' </summary>
    Dim myRowIndex As Integer
    ''' <summary>
    ''' Saved grid layout file in the user's Documents folder. Whether this file exists decides if
    ''' LoadUserSettings restores anything, and DeleteUserSettings removes it.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_CRMVitrineForm_GV.xml"
    ''' <summary>
    ''' -1 while a new record is being entered. Otherwise it is the VIT_ID of the row being edited
    ''' or deleted, and it is sent to Vitrine_Snimi to tell an insert from an update.
    ''' </summary>
    Dim myID As Integer

    ''' <summary>
    ''' LoadUserSettings runs after InitializeComponent because it needs GControl and GView to
    ''' exist. It also runs before Load, so the restored layout is in place before data is bound.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        LoadUserSettings()

    End Sub

    Private Sub CRMVitrineForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Raising isLoading stops cboOpcije_EditValueChanged from running an option while the
        ' combo is being filled.
        isLoading = True
        isLockedWindow = False

        ' PopulateGrid must come before PopulateMRUS, which reads its items from
        ' GControl.DataSource.
        PopulateGrid()
        PopulateLookupPartnera()
        PopulateComboOpcije()
        PopulateMRUS()

        Resursi()

        isLoading = False

    End Sub

    ''' <summary>
    ''' Adds the trimmed, non-blank VIT_Vrsta, VIT_Tip and VIT_Status values of every grid row to
    ''' the three MRU editors' lists. It exits at once when the grid has no table, for example when
    ''' PopulateGrid failed.
    ''' </summary>
    Private Sub PopulateMRUS()

        Dim dT As DataTable = GControl.DataSource
        If dT Is Nothing Then Exit Sub

        For i = 0 To dT.Rows.Count - 1

            If Not String.IsNullOrWhiteSpace(dT.Rows(i)("VIT_Vrsta").ToString.Trim) Then MRUVIT_Vrsta.Properties.Items.Add(dT.Rows(i)("VIT_Vrsta").ToString.Trim)
            If Not String.IsNullOrWhiteSpace(dT.Rows(i)("VIT_Tip").ToString.Trim) Then MRUVIT_Tip.Properties.Items.Add(dT.Rows(i)("VIT_Tip").ToString.Trim)
            If Not String.IsNullOrWhiteSpace(dT.Rows(i)("VIT_Status").ToString.Trim) Then MRUVIT_Status.Properties.Items.Add(dT.Rows(i)("VIT_Status").ToString.Trim)

        Next

        dT.Dispose()

    End Sub

    ''' <summary>
    ''' The lookup shows Naziv but stores Sifra. That Sifra is the EditValue sent to Vitrine_Snimi
    ''' and copied into the grid's VIT_Smjestaj column.
    ''' </summary>
    Private Sub PopulateLookupPartnera()
 
        GLEPartneri.Properties.DisplayMember = "Naziv"
        GLEPartneri.Properties.ValueMember = "Sifra"
        GLEPartneri.Properties.DataSource = classPartneri.PopulateLookupLINQ

    End Sub

    ''' <summary>
    ''' Each check after the row-count test can only disable buttons, so the most restrictive rule
    ''' wins. With Sifrarnici below 2 the grid is read-only. A value of 2 allows only new records, 3
    ''' also allows edits, and 4 allows new records and deletes. Example: rights 3, online, 5 rows
    ''' gives Novi, Izmjeni and Printaj enabled and Brisi disabled. Novi, Izmjeni and Brisi check
    ''' these flags, so the rules also cover key presses and double-clicks.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

        If GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then
            btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then
            btnIzmjeni.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' True moves xTC onto the grid's position and hides the grid and the action buttons. It
    ''' relabels print and exit, which btnPrintaj_Click and btnIzlaz_Click then treat as save and
    ''' cancel. False restores the grid view but does not re-evaluate which buttons are enabled;
    ''' callers do that.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)

        If ulaz Then
            isLockedWindow = True

            xTC.Location = New Point(GControl.Left, GControl.Top)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Enabled here so saving is possible even when ButtonsEnabled disabled printing for an
            ' empty grid.
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            cboOpcije.Visible = False
        Else
            isLockedWindow = False

            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            cboOpcije.Visible = True
        End If

        ' Novi and Izmjeni set isNew only after calling this, so the value read here comes from
        ' the operation before.
        If isNew Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Setting GLEPartneri to Nothing makes Snimi's partner check fail until a partner is chosen
    ''' again.
    ''' </summary>
    Private Sub ClearFields()

        txtVIT_SerBr.Text = String.Empty
        MRUVIT_Vrsta.Text = String.Empty
        MRUVIT_Tip.Text = String.Empty
        MRUVIT_Status.Text = String.Empty
        GLEPartneri.EditValue = Nothing
        txtNapomena.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Does nothing when btnNovi is disabled by rights or offline mode. myID -1 tells Snimi to
    ''' insert and then reload the grid.
    ''' </summary>
    Private Sub Novi()

        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()

            txtVIT_SerBr.Enabled = True
            txtVIT_SerBr.Focus()
            txtVIT_SerBr.Select()

            isNew = True
            myID = -1
            myRowIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Builds an in-memory table of four options. Their ID values 0 to 3 are matched as strings in
    ''' cboOpcije_EditValueChanged, so adding or reordering rows needs a matching Case there.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim ourTable As New DataTable("Opcije")

        ourTable.Columns.Add("ID", Type.GetType("System.Int16"))
        ourTable.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr1 As DataRow = ourTable.NewRow()
        dr1("ID") = 0
        dr1("Naziv") = LR(61, -1)
        ourTable.Rows.Add(dr1)

        Dim dr2 As DataRow = ourTable.NewRow()
        dr2("ID") = 1
        dr2("Naziv") = LR(62, -1)
        ourTable.Rows.Add(dr2)

        Dim dr3 As DataRow = ourTable.NewRow()
        dr3("ID") = 2
        dr3("Naziv") = LR(138, -1)
        ourTable.Rows.Add(dr3)

        Dim dr4 As DataRow = ourTable.NewRow()
        dr4("ID") = 3
        dr4("Naziv") = "Refresh"
        ourTable.Rows.Add(dr4)

        cboOpcije.Properties.DataSource = ourTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim ourColumn As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(ourColumn)

    End Sub

    ''' <summary>
    ''' Runs the chosen option, then clears the combo so the same option can be picked again.
    ''' Clearing re-enters this handler with Nothing, and the null check ignores that call.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If Not isLoading Then
            Dim myValue As Object = cboOpcije.EditValue

            If Not myValue Is Nothing Then
                Select Case myValue.ToString
                    Case "0"
                        SaveUserSettings()
                    Case "1"
                        ' Deletes the layout file and closes the form when the file exists, so the
                        ' next opening uses the designer layout.
                        DeleteUserSettings()
                    Case "2"
                        ' Opens the column chooser to the right of the grid.
                        GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
                    Case "3"
                        PopulateGrid()
                End Select

                cboOpcije.EditValue = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets the form, tab, button, column and label captions from LR calls keyed by number.
    ''' lblVIT_Smjestaj's text is reused in Snimi's validation message for the partner field.
    ''' </summary>
    Private Sub Resursi()

        Me.Text = "CRM - " & LR(3372, -1)
        lblTIP.Text = LR(3373, -1)


        xTP1.Text = LR(281, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)


        colPARTNER.Caption = LR(251, -1)

        colVIT_SerBr.Caption = LR(1273, -1) 'VIT_SerBr
        colVIT_Vrsta.Caption = LR(350, -1) 'VIT_Vrsta
        colVIT_Tip.Caption = LR(2637, -1) 'tip
        colVIT_Status.Caption = LR(462, -1) 'VIT_Status
        colVIT_Smjestaj.Caption = "ID - " & LR(452, -1) 'VIT_Smjestaj
        colVIT_Napomena.Caption = LR(290, -1) 'VIT_Napomena

        colP_KONTAKTOSOBA.Caption = LR(289, -1)
        colP_TEL.Caption = LR(274, -1)
        colP_MOB.Caption = LR(276, -1)
        colP_EMAIL.Caption = LR(277, -1)
        colP_DIREKTOR.Caption = LR(288, -1)
        colP_NAPOMENA.Caption = LR(290, -1) & " - " & LR(452, -1)
        colP_UPOZORENJE.Caption = LR(20, -1)
        colP_TIPPARTNERA.Caption = LR(2637, -1)

        lblVIT_SerBr.Text = LR(1273, -1) 'VIT_SerBr
        lblVIT_Vrsta.Text = LR(350, -1) 'VIT_Vrsta
        lblVIT_Tip.Text = LR(2637, -1) 'tip
        lblVIT_Status.Text = LR(462, -1) 'VIT_Status
        lblVIT_Smjestaj.Text = LR(452, -1) 'VIT_Smjestaj
        lblVIT_Napomena.Text = LR(290, -1)

    End Sub

    ''' <summary>
    ''' The same button saves while the edit panel is open and prints the grid otherwise.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    ''' <summary>
    ''' While editing, this cancels without saving and recomputes the buttons, which
    ''' LockBasicWindow(False) does not. Otherwise it closes the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If

    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    ''' <summary>
    ''' The service reports failures through the ByRef myIzuzetak string as well as by exceptions.
    ''' In either case a warning is shown and the grid keeps its previous data. Finally still runs
    ''' on Exit Sub, so the client is released on every path.
    ''' </summary>
    Private Sub PopulateGrid()

        Cursor.Current = Cursors.WaitCursor
        Dim myDT As New DataSet
        Dim gWebClient As New CloudRM6.CloudRM6Client

        gWebClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gWebClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        gWebClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM6"))
        Dim myIzuzetak As String = String.Empty

        Try
            myDT = gWebClient.Vitrine_PopulateGrid(gFirmaGUID, myIzuzetak)

            If Not myIzuzetak = "" Then
                Cursor.Current = Cursors.Default
                WarningMessage(myIzuzetak)

                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WarningMessage(ex.ToString)

            Exit Sub
        Finally
            ' A faulted WCF channel throws on Close, so it must be aborted instead.
            If gWebClient.State = System.ServiceModel.CommunicationState.Faulted Then
                gWebClient.Abort()
            Else
                gWebClient.Close()
            End If
        End Try

        ' Cleared first so that a reply with no tables leaves the grid empty instead of showing
        ' stale rows.
        GControl.DataSource = Nothing

        With myDT
            If .Tables.Count > 0 Then
                ' A copy is bound so the table is independent of the DataSet disposed right after.
                GControl.DataSource = .Tables(0).Copy
            End If
            myDT.Dispose()
        End With

        ButtonsEnabled()

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Validates the serial number and partner, sends the record to Vitrine_Snimi, and then updates
    ''' the grid. Each failed check overwrites the message and the focus target. If both fields are
    ''' empty, only the partner message shows and focus goes to GLEPartneri.
    ''' </summary>
    Private Sub Snimi()

        Dim myRI As Integer = 0
        Dim myNewRow As Integer = 0
        Dim myIzuzetak As String = ""
        Dim myKontrola As Control = Nothing

        If txtVIT_SerBr.Text = "" Then
            myIzuzetak = LR(176, -1) & vbCrLf 'Greška:
            myIzuzetak = myIzuzetak & " - " & lblVIT_SerBr.Text & vbCrLf
            myKontrola = txtVIT_SerBr
        End If

        If GLEPartneri.EditValue = Nothing Then
            myIzuzetak = LR(176, -1) & vbCrLf 'Greška:
            myIzuzetak = myIzuzetak & " - " & lblVIT_Smjestaj.Text & vbCrLf
            myKontrola = GLEPartneri
        End If

        If myIzuzetak <> "" Then
            WarningMessage(myIzuzetak & vbCrLf & LR(352, -1))
            myKontrola.Focus()
        Else


            Cursor.Current = Cursors.WaitCursor

            Dim myErrorMessage As String = String.Empty
            Dim myLastID As Integer = 0
            Dim gWebClient As New CloudRM6.CloudRM6Client

            gWebClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            gWebClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            gWebClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM6"))

            Try
                ' Returns the record's ID, and any service error comes back in myErrorMessage. The
                ' ID is only used on the insert path to find the new row.
                myLastID = gWebClient.Vitrine_Snimi(gFirmaGUID, myErrorMessage, myID, txtVIT_SerBr.Text,
                                                    MRUVIT_Vrsta.Text, MRUVIT_Tip.Text, MRUVIT_Status.Text, GLEPartneri.EditValue, txtNapomena.Text)

                If Not myErrorMessage = "" Then
                    Cursor.Current = Cursors.Default
                    WarningMessage(myErrorMessage)

                    ' On an error the edit panel stays open with the user's entries, because
                    ' LockBasicWindow(False) is reached only on success.
                    Exit Sub
                End If
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                WarningMessage(ex.ToString)

                Exit Sub
            Finally
                If gWebClient.State = System.ServiceModel.CommunicationState.Faulted Then gWebClient.Abort() Else gWebClient.Close()
            End Try

            ' An insert reloads the whole grid and scans handles 0 to RowCount-1 for the returned
            ' ID. Example: new ID 57 found at handle 3 selects and focuses handle 3. If the ID is
            ' not found, focus is left where the reload put it.
            If myID = -1 Then
                PopulateGrid()

                For myNewRow = 0 To GView.RowCount - 1
                    If GView.GetRowCellValue(myNewRow, colVIT_ID) = myLastID Then
                        myRI = myNewRow
                        GView.ClearSelection()
                        GView.SelectRow(myRI)
                        GView.FocusedRowHandle = myRI
                        Exit For
                    End If
                Next
            Else
                ' An update patches the focused row in place, which relies on focus not having
                ' moved since Izmjeni. colPARTNER gets the lookup's display text so the partner
                ' name shows without a reload.
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_SerBr, txtVIT_SerBr.Text)
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_Vrsta, MRUVIT_Vrsta.Text)
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_Tip, MRUVIT_Tip.Text)
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_Status, MRUVIT_Status.Text)
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_Smjestaj, GLEPartneri.EditValue)
                GView.SetRowCellValue(GView.FocusedRowHandle, colVIT_Napomena, txtNapomena.Text)
                GView.SetRowCellValue(GView.FocusedRowHandle, colPARTNER, GLEPartneri.Text)

                GView.RefreshData()

            End If

            Cursor.Current = Cursors.Default
            LockBasicWindow(False)

        End If

    End Sub

    ''' <summary>
    ''' Acts only when editing is allowed, the focused handle is a data row (not negative), and the
    ''' row's ID is not negative while online. It copies the row into the editors and remembers its
    ''' ID and handle for Snimi.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then
            If Not GView.FocusedRowHandle < 0 Then
                If Not (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colVIT_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then

                    ClearFields()

                    myID = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_ID)

                    LockBasicWindow(True)

                    txtVIT_SerBr.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_SerBr)
                    MRUVIT_Vrsta.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_Vrsta)
                    MRUVIT_Tip.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_Tip)
                    MRUVIT_Status.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_Status)
                    GLEPartneri.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_Smjestaj)
                    txtNapomena.Text = Convert.ToString(GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_Napomena))

                    myRowIndex = GView.FocusedRowHandle

                    txtVIT_SerBr.Focus()
                    txtVIT_SerBr.Select()
                    txtVIT_SerBr.Focus()

                    isNew = False

                End If
            End If
        End If
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled Then
            ' Two specific handle values are excluded here, unlike Izmjeni's check for any
            ' negative handle.
            If Not (GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646) Then
                If Not (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colVIT_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
                    Dim myRezultat As String = ""

                    myRowIndex = 0

                    myID = GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_ID)

                    ' An ID of 0 skips the confirmation and the service call. myRowIndex is then
                    ' 0, so focus is not moved below.
                    If Not myID = 0 Then

                        ShowYesNo(LR(2362, -1) & " " & myID & " - " &
                            GView.GetRowCellValue(GView.FocusedRowHandle, colVIT_SerBr) & " - " &
                            GView.GetRowCellValue(GView.FocusedRowHandle, colPARTNER),
                        "", LR(21, -1), False)

                        ' ShowYesNo reports the user's answer through the global gYesNo.
                        If gYesNo = False Then
                            Exit Sub
                        End If

                        myRowIndex = GView.FocusedRowHandle

                        Dim gWebClient As New CloudRM6.CloudRM6Client

                        gWebClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                        gWebClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                        gWebClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM6"))

                        Try
                            ' An empty string means the service deleted the record; only then is
                            ' the row removed from the grid locally.
                            myRezultat = gWebClient.Vitrine_Brisi(gFirmaGUID, myID)
                            If Not myRezultat = "" Then
                                WarningMessage(myRezultat)
                                Exit Sub
                            Else
                                GView.DeleteRow(myRowIndex)
                            End If
                        Catch ex As Exception
                            WarningMessage(ex.ToString)
                            Exit Sub
                        Finally
                            If gWebClient.State = System.ServiceModel.CommunicationState.Faulted Then gWebClient.Abort() Else gWebClient.Close()
                        End Try

                    End If

                    ' Focus moves to the row above the deleted one. Example: deleting handle 4
                    ' focuses handle 3, and deleting handle 0 leaves focus to the grid.
                    If myRezultat = "" Then
                        If myRowIndex > 0 Then
                            GView.SelectRow(myRowIndex - 1)
                            GView.FocusedRowHandle = myRowIndex - 1
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Printaj()

        Dim imeFirme As String = "Line.System - " & GetFirma.FirmaIme
        Dim myTitle As String = Me.Text
        Dim copyright As String = My.Application.Info.Copyright
        Dim pcInfo As String = "[Page # of Pages #]"
        Dim userInfoDate As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima = True Then
            userInfoDate = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            userInfoDate = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponent.PageHeaderFooter, PageHeaderFooter)
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Footer.Content.AddRange(New String() {copyright, pcInfo, userInfoDate})
        PrintableComponent.CreateDocument()
        PrintableComponent.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Enter and Delete go through the same permission and row guards as the buttons.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Dim key As Keys = e.KeyCode

        Select Case key
            Case Keys.Enter : Izmjeni()
            Case Keys.Delete : Brisi()
        End Select
    End Sub

    ''' <summary>
    ''' Only a left double-click on a data row edits; negative handles such as group rows are
    ''' ignored.
    ''' </summary>
    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then

            Else
                Izmjeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the buttons in line with the visible row count, for example after a filter or a
    ''' delete.
    ''' </summary>
    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Window size and position are restored only when the layout file exists, so settings stored
    ''' without the file are ignored. ForceInitialize creates the grid's columns before the layout
    ''' is applied. Any failure is swallowed, so a bad Size entry also leaves Location unapplied.
    ''' Keys have the form UserID|FormName|Setting.
    ''' </summary>
    Private Sub LoadUserSettings()

        If File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)

            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Column filters are cleared before saving so they are not stored in the layout, which also
    ''' removes the filter on screen. StartUp is stored as 0, which is FormStartPosition.Manual when
    ''' restored, so the saved Location is honored.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.ClearColumnsFilter()

        GView.SaveLayoutToXml(putDoXML)

        Dim myUserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUserSetting.SettingName = "Size"
        myUserSetting.Value1 = Me.ClientSize.Width
        myUserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        myUserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUserSetting.SettingName = "Location"
        myUserSetting.Value1 = Me.Location.X
        myUserSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        myUserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUserSetting.SettingName = "StartUp"
        myUserSetting.Value1 = 0
        myUserSetting.Value2 = 0
        GetUser.UserSettings.Save(myUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub

    ''' <summary>
    ''' Only the layout file is removed. The stored size and position remain but are skipped by
    ''' LoadUserSettings while the file is missing.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Draws the title centered in a 40-unit-high band starting at a quarter of the page width plus
    ''' 40 and half the width wide. Example: width 800 gives x 240 and width 400. The firm name goes
    ''' top-left in a 150 by 25 box.
    ''' </summary>
    Private Sub PrintableComponent_CreateReportHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponent.CreateReportHeaderArea
        Dim tb As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        tb.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb.StringFormat = New BrickStringFormat(StringAlignment.Center)
        Dim tb2 As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        tb2.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        tb2.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

End Class
