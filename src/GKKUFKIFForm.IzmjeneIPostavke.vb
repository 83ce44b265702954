' Runs the options menu and row-editing actions of a grid form that lists either KUF or KIF
' records, chosen by MyPosiljalac. Each option code picked in cboOpcije runs one action: saving or
' deleting the layout, column customization, printing, resizing, toggling multi-select, or a bulk
' change. The service-backed bulk changes share one pattern: join the selected rows' ID values
' into a comma-separated string, call a CloudGK method with gFirmaGUID, show any non-empty reply,
' then reload the grid through PopulateGW. Opening a single row checks the user's rights for the
' book type, fills the edit panel and locks the rest of the form through LockPanel.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports System.Math
Imports System.Windows.Forms
Imports System.Data
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraEditors.Filtering

Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Maps each option code to one action, then clears the combo so the same option can fire
    ''' again. Clearing raises EditValueChanged once more with Nothing, which the null check below
    ''' turns back. While isLoading is set, no option runs.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If isLoading Then Exit Sub

        Dim TempObj = cboOpcije.EditValue

        If TempObj Is Nothing Then Exit Sub

        Select Case TempObj.ToString
            Case "0"

                SaveUserSettings()

            Case "1"

                DeleteUserSettings()

            Case "2"

                ' Opens the column chooser to the right of the grid, placed relative to the form's
                ' screen position and 300 pixels below the grid's top.
                GView.ColumnsCustomization(New Point(GCC.Width + Me.Left, Me.Top + GCC.Top + 300))

            Case "3"

                PrintGrid()

            Case "4"

                AutoSizeForme()

            Case "5"

                ' Switches between plain row selection and checkbox multi-selection. Option 6
                ' refuses to run unless multi-select is on.
                If GView.OptionsSelection.MultiSelect Then
                    GView.OptionsSelection.MultiSelect = False
                    GView.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
                Else
                    GView.OptionsSelection.MultiSelect = True
                    GView.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                End If

            Case "6" '"Promjena otvorenih stavki"

                ' Runs only for KIF and only in multi-select mode; otherwise Exit Select falls
                ' through to clearing the combo.
                If MyPosiljalac <> "KIF" Then Exit Select
                If Not GView.OptionsSelection.MultiSelect Then Exit Select

                ShowYesNo(LR(3355, -1), LR(1811, -1), "lorneTra EDI", False)
                ' gYesNo is the answer ShowYesNo records; on No the combo is cleared here because
                ' Exit Sub skips the clearing at the end.
                If gYesNo = ENUM_YES_NO.NO Then
                    cboOpcije.EditValue = Nothing
                    Exit Sub
                End If

                Dim MyRow As DataRow
                Dim i As Integer
                Dim Iznos As Decimal

                Iznos = 0

                i = GView.SelectedRowsCount

                ' With no rows selected, it warns and clears the combo instead of calling the
                ' service.
                If i = 0 Then
                    WarningMessage(LR(175, -1))
                    cboOpcije.EditValue = Nothing
                    Exit Sub
                End If

                ' For each selected row it copies IZNOS into PDV1 through FMDec with 2 decimals
                ' and sets D_PDV to 1. AcceptChanges marks the row unchanged in the local table,
                ' and SnimiKufKif then saves that one row, so each row is a separate save. Unlike
                ' the other bulk actions, the grid is not reloaded afterwards.
                For i = GView.SelectedRowsCount - 1 To 0 Step -1
                    MyRow = GView.GetDataRow(GView.GetSelectedRows()(i))
                    Iznos = MyRow("IZNOS")

                    MyRow("PDV1") = FMDec(Iznos, 2)
                    MyRow("D_PDV") = 1
                    MyRow.AcceptChanges()

                    'snimi u bazu

                    classGKServisi.SnimiKufKif(MyPosiljalac, MyRow)


                Next

                MsgBox("GOTOVO!")

            Case "7"

                Izmjena_TD()

            Case "8"

                Refresh_TD()

            Case "9"

                Izmjena_DPDV()

            Case "10"

                Izmjena_Taraba()

        End Select

        cboOpcije.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' Sends a new document type for all selected rows in one service call. An empty or cancelled
    ''' InputBox ends the method before anything is sent.
    ''' </summary>
    Private Sub Izmjena_TD()
        Dim mIDs As String = ""
        Dim strTD As String = ""

        Dim kk As Integer
        Dim idReda As String

        strTD = InputBox("Upišite novi TD:", "TIP DOKUMENTA")

        If NullToPrazno(strTD) = "" Then Exit Sub

        Dim arr() As Integer = GView.GetSelectedRows

        ' Builds the ID list in selection order, for example rows with IDs 15, 22 and 40 give
        ' "15,22,40". The first ID is taken as-is so the list has no leading comma.
        For kk = 0 To arr.Length - 1
            idReda = GView.GetRowCellValue(arr(kk), "ID")
            If mIDs = "" Then
                mIDs = idReda
            Else
                mIDs = mIDs & "," & idReda
            End If
        Next

        If NullToPrazno(mIDs) = "" Then Exit Sub

        ' The client signs in with the auto-login credentials and targets the address that
        ' Get_BL_Service_URI returns for "CloudGK".
        Dim gkKlijent As New CloudGK.CloudGKClient

        gkKlijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gkKlijent.ClientCredentials.UserName.Password = gAutoLoginPassword
        gkKlijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim odgovorServisa As String = String.Empty

        Try
            odgovorServisa = gkKlijent.GKKUFKIFPromjenaTD(gFirmaGUID, mIDs, strTD)
            gkKlijent.Close()

            If odgovorServisa <> "" Then
                MsgBox(odgovorServisa)
            End If

        Catch ex As Net.WebException
            GlobalServiceMessage("classGKServisi-PopulateGridKufKif", ex.ToString)
        Catch ex As Exception
            WarningMessage(odgovorServisa & ex.ToString)
        Finally
            ' Close runs only after a successful call, so if the call or Close throws, the client
            ' is left unclosed and Abort releases it here.
            If gkKlijent.State <> System.ServiceModel.CommunicationState.Closed Then gkKlijent.Abort()
        End Try

        ' The grid is reloaded whether the call succeeded or failed.
        PopulateGW()

    End Sub

    ''' <summary>
    ''' Asks the service to refresh document types for the whole firm; it sends only gFirmaGUID and
    ''' ignores the grid selection. The wait cursor is reset on every path before a message appears.
    ''' On an exception the method leaves before PopulateGW, so the grid is reloaded only after a
    ''' call that did not throw.
    ''' </summary>
    Private Sub Refresh_TD()

        Cursor.Current = Cursors.WaitCursor
        Dim gkKlijent As New CloudGK.CloudGKClient

        gkKlijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gkKlijent.ClientCredentials.UserName.Password = gAutoLoginPassword
        gkKlijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim odgovorServisa As String = String.Empty

        Try
            odgovorServisa = gkKlijent.GKKUFKIFRefreshTD(gFirmaGUID)
            gkKlijent.Close()
            If odgovorServisa <> "" Then
                Cursor.Current = Cursors.Default
                MsgBox(odgovorServisa)
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Net.WebException
            Cursor.Current = Cursors.Default
            GlobalServiceMessage("classGKServisi-PopulateGridKufKif", ex.ToString)
            Exit Sub
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WarningMessage(odgovorServisa & ex.ToString)
            Exit Sub
        Finally
            If gkKlijent.State <> System.ServiceModel.CommunicationState.Closed Then gkKlijent.Abort()
        End Try

        PopulateGW()

    End Sub

    Private Sub Izmjena_DPDV()

        Dim mIDs As String = ""
        Dim strDPDV As String = ""
        Dim kk As Integer
        Dim idReda As String
        Dim NewDPDV As Integer = 0

        ' The typed value must be a whole-number string in range: 0 to 9 for KUF, 0 to 10 for any
        ' other book.
        strDPDV = InputBox("Upišite novi broj D-PDV (KUF:0-9 KIF:0-10):", "TIP DOKUMENTA")

        If NullToPrazno(strDPDV) = "" Then
            MsgBox("Niste ništa upisali")
            Exit Sub
        End If

        If Not IsNumeric(strDPDV) Then
            MsgBox("Neispravan broj DPDV")
            Exit Sub
        End If

        NewDPDV = CInt(strDPDV)

        If MyPosiljalac = "KUF" Then
            If NewDPDV < 0 Or NewDPDV > 9 Then
                MsgBox("Neispravan broj DPDV za KUF (0-9)")
                Exit Sub
            End If
        Else
            If NewDPDV < 0 Or NewDPDV > 10 Then
                MsgBox("Neispravan broj DPDV za KIF (0-10)")
                Exit Sub
            End If
        End If

        ' For KUF, a nonzero value is shifted by 10 before sending. For example, typing 3 sends
        ' 13, and 0 stays 0. KIF values are sent unchanged.
        If MyPosiljalac = "KUF" Then
            If NewDPDV > 0 Then
                NewDPDV = NewDPDV + 10
            End If
        End If

        ' The selected IDs are joined the same way as in Izmjena_TD; with no selection, nothing is
        ' sent.
        Dim arr() As Integer = GView.GetSelectedRows

        For kk = 0 To arr.Length - 1
            idReda = GView.GetRowCellValue(arr(kk), "ID")
            If mIDs = "" Then
                mIDs = idReda
            Else
                mIDs = mIDs & "," & idReda
            End If
        Next

        If NullToPrazno(mIDs) = "" Then Exit Sub

        Dim gkKlijent As New CloudGK.CloudGKClient

        gkKlijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gkKlijent.ClientCredentials.UserName.Password = gAutoLoginPassword
        gkKlijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim odgovorServisa As String = String.Empty

        Try
            odgovorServisa = gkKlijent.GKKUFKIFPromjenaDPDV(gFirmaGUID, mIDs, NewDPDV)
            gkKlijent.Close()

            If odgovorServisa <> "" Then
                MsgBox(odgovorServisa)
            End If

        Catch ex As Net.WebException
            GlobalServiceMessage("classGKServisi-PopulateGridKufKif", ex.ToString)
        Catch ex As Exception
            WarningMessage(odgovorServisa & ex.ToString)
        Finally
            If gkKlijent.State <> System.ServiceModel.CommunicationState.Closed Then gkKlijent.Abort()
        End Try

        PopulateGW()

    End Sub

    ''' <summary>
    ''' Applies the Taraba change to the selected rows. It asks for no input and sends only the
    ''' joined ID list with the firm.
    ''' </summary>
    Private Sub Izmjena_Taraba()
        Dim mIDs As String = ""
        Dim kk As Integer
        Dim idReda As String

        Dim arr() As Integer = GView.GetSelectedRows

        For kk = 0 To arr.Length - 1
            idReda = GView.GetRowCellValue(arr(kk), "ID")
            If mIDs = "" Then
                mIDs = idReda
            Else
                mIDs = mIDs & "," & idReda
            End If
        Next

        If NullToPrazno(mIDs) = "" Then Exit Sub

        Dim gkKlijent As New CloudGK.CloudGKClient

        gkKlijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gkKlijent.ClientCredentials.UserName.Password = gAutoLoginPassword
        gkKlijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim odgovorServisa As String = String.Empty

        Try
            odgovorServisa = gkKlijent.GKKUFKIFPromjenaTaraba(gFirmaGUID, mIDs)
            gkKlijent.Close()
            If odgovorServisa <> "" Then
                MsgBox(odgovorServisa)
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("classGKServisi-Izmjena_Taraba", ex.ToString)
        Catch ex As Exception
            WarningMessage(odgovorServisa & ex.ToString)
        Finally
            If gkKlijent.State <> System.ServiceModel.CommunicationState.Closed Then gkKlijent.Abort()
        End Try

        PopulateGW()

    End Sub

    ''' <summary>
    ''' Keeps a 20-pixel margin on each side of the primary screen's working area. It leaves a
    ''' further 100 pixels of height when the main form's ribbon is expanded. For example, a
    ''' 1920x1040 working area gives 1880x840 with the ribbon expanded and 1880x940 with it
    ''' minimized.
    ''' </summary>
    Private Sub AutoSizeForme()
        If fmain.RibonAplikacije.Minimized = False Then
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Point(20, 10)
        Else
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Point(20, 10)
        End If
    End Sub

    Private Sub PrintGrid()
        Dim mCompanyHeader As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim mControlPerson As String = MyPosiljalac
        Dim mCopyright As String = My.Application.Info.Copyright

        Dim mPageNoOfTotal = "[Page # of Pages #]"

        Dim mUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            mUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            mUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim Footer As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)


        Footer.Header.Content.Clear()
        Footer.Footer.Content.Clear()

        Footer.Footer.Content.AddRange(New String() {mCopyright, mPageNoOfTotal, mUser})
        PrintableComponentLink1.CreateDocument()

        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Restores the saved grid layout, then the window's start position, size and location. Each
    ''' value is read under the key "UserID|FormName|SettingName", the same keys SaveUserSettings
    ''' writes. ForceInitialize makes the grid ready before the layout is applied. If a setting is
    ''' missing or invalid, the exception is swallowed, and any values already assigned stay in
    ''' place.
    ''' </summary>
    Private Sub LoadUserSettings()

        If File.Exists(putDoXML) Then

            GCC.ForceInitialize()

            GView.RestoreLayoutFromXml(putDoXML)

            Try

                ' SaveUserSettings stores StartUp as 0, which as a FormStartPosition is Manual, so
                ' the restored Location is honoured.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))

            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes the grid layout to the XML file, then stores three settings for this user and form:
    ''' client size, screen location and start-up mode.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        Dim OneSetting As classUserSettings

        OneSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        OneSetting.SettingName = "Size"
        OneSetting.Value1 = CStr(Me.ClientSize.Width)
        OneSetting.Value2 = CStr(Me.ClientSize.Height)

        GetUser.UserSettings.Save(OneSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        OneSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        OneSetting.SettingName = "Location"
        OneSetting.Value1 = CStr(Me.Location.X)
        OneSetting.Value2 = CStr(Me.Location.Y)

        GetUser.UserSettings.Save(OneSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        OneSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        OneSetting.SettingName = "StartUp"
        OneSetting.Value1 = CStr(0)
        OneSetting.Value2 = CStr(0)

        GetUser.UserSettings.Save(OneSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    ''' <summary>
    ''' Deleting the layout file and closing the form means the next opening restores neither the
    ''' layout nor the window size and place, because LoadUserSettings reads both only when the file
    ''' exists. The stored settings entries are left as they are. If there is no file, the form
    ''' stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Switches the form between modes. Mode 0 is browsing: controls enabled, both panels hidden,
    ''' Esc mapped to btnIzlaz. Mode 1 is editing: controls disabled, GCStavka shown, Esc mapped to
    ''' btnOtkazi. Mode 2 is the print dialog. Any other value changes nothing.
    ''' </summary>
    Private Sub LockPanel(Ulaz As Integer)

        If Ulaz = 0 Then

            Me.GCC.Enabled = True
            Me.btnIzlaz.Enabled = True
            Me.btnPrintaj.Enabled = True
            Me.btnIzmjeni.Enabled = True
            Me.cboOpcije.Enabled = True
            Me.cboGodine.Enabled = True

            Me.GCStavka.Visible = False
            Me.GCPrint.Visible = False

            Me.CancelButton = btnIzlaz

        ElseIf Ulaz = 1 Then

            Me.GCC.Enabled = False
            Me.btnIzlaz.Enabled = False
            Me.btnPrintaj.Enabled = False
            Me.btnIzmjeni.Enabled = False
            Me.cboOpcije.Enabled = False
            Me.cboGodine.Enabled = False

            Me.GCStavka.Visible = True

            Me.CancelButton = btnOtkazi

        ElseIf Ulaz = 2 Then

            Me.GCC.Enabled = False
            Me.btnIzlaz.Enabled = False
            Me.btnPrintaj.Enabled = False
            Me.btnIzmjeni.Enabled = False
            Me.cboOpcije.Enabled = False
            Me.cboGodine.Enabled = False

            ' Defaults runs before the print panel is shown, so its fields are filled when focus
            ' moves to deOdDatuma.
            Call Defaults()

            ' Centres the print panel over the grid; for example, an 800x600 grid and a 300x200
            ' panel place it at 250,200.
            Me.GCPrint.Location = New Point(GCC.ClientSize.Width / 2 - Me.GCPrint.ClientSize.Width / 2, GCC.ClientSize.Height / 2 - Me.GCPrint.ClientSize.Height / 2)

            Me.GCPrint.Visible = True
            Me.CancelButton = btnPrintOtkazi

            Me.deOdDatuma.Focus()
            Me.deOdDatuma.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Enter opens the focused row for editing, the same as a double click.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter : Izmjeni()
        End Select

    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick

        ' Opens a row only on a left double click (or more clicks) on a row with a handle of 0 or
        ' more; negative handles are not data rows.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets every edit-panel field so values from the previously opened row do not remain for
    ''' fields that LoadFields leaves empty.
    ''' </summary>
    Private Sub ClearFields()

        txtDOK.Text = ""
        txtDatum.Text = ""
        txtIznos.Text = ""
        txtOpis.Text = ""

        cboKnjiga.EditValue = Nothing

        LookUpGrad.EditValue = Nothing

        cePDV1.EditValue = FormatNumber(0, 2)
        cePDV2.EditValue = FormatNumber(0, 2)
        cePDV3.EditValue = FormatNumber(0, 2)

        ComboDPDV.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Checks the user's GK right for this firm. Rights 0 and 4 are refused. Rights 1, 2 and 3 need
    ''' a nonzero Sistemski right, and right 1 also blocks KUF while right 2 also blocks KIF. Any
    ''' other value passes without checks.
    ''' </summary>
    Private Sub Izmjeni()
        Select Case GetUser.UserRights(gFirmaGUID).GK

            Case 0 : WarningMessage(LR(2719, -1)) : Exit Sub

            Case 1
                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1)) : Exit Sub
                End If

                If MyPosiljalac = "KUF" Then
                    WarningMessage(LR(2719, -1)) : Exit Sub
                End If
            Case 2
                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1)) : Exit Sub
                End If

                If MyPosiljalac = "KIF" Then
                    WarningMessage(LR(2719, -1)) : Exit Sub
                End If

            Case 3
                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1)) : Exit Sub
                End If

            Case 4 : WarningMessage(LR(2719, -1)) : Exit Sub
        End Select

        ' Opens only a focused data row with a nonzero ID. MyIndex keeps the row handle, and the
        ' panel is cleared, filled and recalculated by RacunajOSN2 before LockPanel(1) shows it.
        If GView.RowCount <> 0 Then
            If GView.FocusedRowHandle >= 0 Then

                MyID = GView.GetRowCellValue(GView.FocusedRowHandle, colID)

                If MyID = 0 Then
                Else

                    MyIndex = GView.FocusedRowHandle

                    ClearFields()
                    LoadFields()

                    RacunajOSN2()

                    Call LockPanel(1)

                    Me.ComboDPDV.Focus()

                End If


            End If
        End If
    End Sub

End Class
