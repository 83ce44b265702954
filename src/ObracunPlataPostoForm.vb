' The form loads percentage rows for the current company and myPLZ_ID from the SolreRel service
' into the pivot grid PG, and lets the user edit the POSTO cells, with each edit written back into
' the DataTable behind the grid. On save it requires every column grand total to be 100, drops
' zero rows, sorts the rest and hands them to myCallBack before closing. The options combo either
' saves the grid layout plus window size and position, or deletes the layout file. The window
' settings are restored only while that layout file exists.
Imports System.ServiceModel
Imports LineWin.SolreRel
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils

Public Class ObracunPlataPostoForm
    ''' <summary>
    ''' Sent to the service in PopulateGRID, so it must be set before the form loads.
    ''' </summary>
    Friend myPLZ_ID As Integer = 0
    ''' <summary>
    ''' Invoked with Nothing when the user exits, and with the filtered, sorted table when the user
    ''' saves.
    ''' </summary>
    Friend myCallBack As PravilaIzvodaDelegat = Nothing
    ''' <summary>
    ''' Starts True so the combo handler ignores value changes until Load has finished.
    ''' </summary>
    Private MyLoading As Boolean = True
    Private retValue As New DataTable
    ''' <summary>
    ''' The existence of this file also decides whether LoadUserSettings restores the window size
    ''' and position.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ObracunPlataPostoForm_PG.xml"

    Private Sub ObracunPlataPostoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyLoading = True
        Resursi()
        PopulateComboOpcije()
        PopulateGRID()
        ' The layout is restored after the grid has data, so the saved layout applies to fields
        ' that are already bound.
        If System.IO.File.Exists(putDoXML) Then PG.RestoreLayoutFromXml(putDoXML)
        MyLoading = False
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs in the constructor, before Load, so the saved position and size are applied before
        ' the form is shown.
        LoadUserSettings()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub Resursi()
        Text = LR(2232, -1) & " (" & LR(320, -1) & ")"
        cmdExit.Text = LR(56, 1)
        cmdSnimi.Text = LR(580, 1)
    End Sub

    Private Sub PopulateGRID()
        Dim bl As New SolreRel.SolreRelClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim message As String = String.Empty

        Try
            ' The service reports problems through the message out parameter; a non-empty message
            ' returns before DataSource is assigned, leaving the grid empty.
            retValue = bl.Posto_PopulateGRID(gFirmaGUID, myPLZ_ID, message).Tables(0)

            bl.Close()
            If Not String.IsNullOrWhiteSpace(message) Then
                WarningMessage(message)
                Return
            End If
        Catch webEx As Net.WebException
            ' Abort is used instead of Close because Close on a faulted WCF channel throws again.
            bl.Abort()
            retValue = Nothing
            GlobalServiceMessage("classObracunPlata-PopulateGrid", webEx.ToString)
            Return
        Catch ex As Exception
            bl.Abort()
            retValue = Nothing
            GlobalServiceMessage("classObracunPlata-PopulateGrid2", ex.ToString)
            Return
        End Try

        ' Reached only when the call succeeded and returned no message.
        PG.DataSource = retValue

    End Sub

    Private Sub PopulateComboOpcije()
        Dim retval As New DataTable("Opcije")
        Dim myRow As DataRow

        ' ID 0 means save settings and ID 1 means delete them, matching the cases in
        ' cboOpcije_EditValueChanged.
        retval.Columns.Add("ID", Type.GetType("System.Int16"))
        retval.Columns.Add("Naziv", Type.GetType("System.String"))

        myRow = retval.NewRow()
        myRow("ID") = 0
        myRow("Naziv") = LR(61, -1)
        retval.Rows.Add(myRow)

        myRow = retval.NewRow()
        myRow("ID") = 1
        myRow("Naziv") = LR(62, -1)
        retval.Rows.Add(myRow)

        cboOpcije.Properties.DataSource = retval
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col)
    End Sub

    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If MyLoading Then Return
        Dim KoraciNeVidljivi As Object = cboOpcije.EditValue
        If KoraciNeVidljivi IsNot Nothing Then
            Select Case KoraciNeVidljivi.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
            End Select
            ' Clearing the value lets the same option be picked again; the change event this
            ' raises sees Nothing and does nothing.
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            Try
                ' Keys have the form UserID|FormName|Setting; a missing key or bad number is
                ' swallowed, so the designer defaults stay.
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), FormStartPosition)

                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try

        End If

    End Sub
    Private Sub SaveUserSettings()
        Dim xmlXtraGrid As String = putDoXML
        ' Writing the layout file also makes LoadUserSettings restore the size and location next
        ' time.
        PG.SaveLayoutToXml(xmlXtraGrid)

        Dim myts As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myts.SettingName = "Size"
        myts.Value1 = CStr(Me.ClientSize.Width)
        myts.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(myts, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        'spremanje lokacije i startup pozicije
        myts = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myts.SettingName = "Location"
        myts.Value1 = CStr(Me.Location.X)
        myts.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(myts, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        myts = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myts.SettingName = "StartUp"
        ' The value 0 is FormStartPosition.Manual, so the saved Location is honored on the next
        ' start.
        myts.Value1 = CStr(0)
        myts.Value2 = CStr(0)
        GetUser.UserSettings.Save(myts, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    Private Sub DeleteUserSettings()
        Dim xmlXtraGrid As String = putDoXML
        If System.IO.File.Exists(xmlXtraGrid) Then
            System.IO.File.Delete(xmlXtraGrid)
            ' The form closes only when a layout file actually existed and was deleted.
            Me.Close()
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Passing Nothing tells the callback that nothing was saved.
        If myCallBack IsNot Nothing Then myCallBack.Invoke(Nothing)
        Me.Close()
    End Sub

    Private Sub cmdSnimi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSnimi.Click
        Dim brojac As Integer = 0
        Dim i As Integer = 0
        Dim k As Integer = 0
        For i = 0 To PG.Cells.ColumnCount - 1
            For k = 0 To PG.Cells.RowCount - 1
                PG.Cells.GetCellInfo(i, k)
                ' The test is exact, so three cells of 33.33 give 99.99 and block the save.
                If CDec(PG.Cells.GetCellInfo(i, k).GetColumnGrandTotal(f_POSTO)) <> 100 Then
                    MsgBox("Totali svih osnovia moraju biti 100 (posto)")
                    Return
                End If
            Next
        Next
        ' This check runs only after the totals loop has already read the grid cells.
        If PG.DataSource Is Nothing Then Return
        Dim myData As New DataTable
        myData = CType(PG.DataSource, DataTable).Copy
        'maknem sve redove kod kojih je posto=0
        For brojac = (myData.Rows.Count - 1) To 0 Step -1
            ' The loop runs backwards so RemoveAt does not shift rows that have not been visited
            ' yet.
            If myData.Rows(brojac)("POSTO") = 0D Then myData.Rows.RemoveAt(brojac)
        Next
        myData.AcceptChanges()

        Dim dv As New DataView(myData)
        ' ToTable returns a new table in this sort order, which is the table passed to the
        ' callback.
        dv.Sort = "PLS_RADNIK, P_OBRJED, PLOS_ID"
        myData.Dispose()

        myData = dv.ToTable
        dv.Dispose()

        ' Without a callback the form stays open and the result is discarded.
        If myCallBack IsNot Nothing Then
            myCallBack.Invoke(myData)
            Me.Close()
        End If
    End Sub

    Private Sub PG_EditValueChanged(sender As Object, e As EditValueChangedEventArgs) Handles PG.EditValueChanged
        If e.DataField Is f_POSTO Then
            ' An emptied cell is treated as 0.
            If NullToPrazno(e.Editor.EditValue) = "" Then e.Editor.EditValue = 0

            ' The source row is found by the employee, unit and PLSO names shown on the pivot's
            ' row and column headers, and only the first matching row is updated.
            Dim gRadnik As String = CStr(PG.GetFieldValue(f_P_NAZIV, e.RowIndex))
            Dim gObrjed As String = CStr(PG.GetFieldValue(f_OJ_NAZIV, e.ColumnIndex))
            Dim gPLSO As String = CStr(PG.GetFieldValue(f_PLSO_NAZIV, e.RowIndex))

            Dim i As Integer = 0
            For i = 0 To CType(PG.DataSource, DataTable).Rows.Count - 1
                If CType(PG.DataSource, DataTable).Rows(i).Item("P_NAZIV") = gRadnik AndAlso _
                      CType(PG.DataSource, DataTable).Rows(i).Item("OJ_NAZIV") = gObrjed AndAlso _
                      CType(PG.DataSource, DataTable).Rows(i).Item("PLSO_NAZIV") = gPLSO Then
                    Try
                        ' FormatNumber rounds to two decimals, so 12.345 is stored as 12.35; a
                        ' value that cannot be formatted is stored as 0.
                        CType(PG.DataSource, DataTable).Rows(i).Item("POSTO") = FormatNumber(e.Editor.EditValue, 2)
                    Catch
                        CType(PG.DataSource, DataTable).Rows(i).Item("POSTO") = FormatNumber(0, 2)
                    End Try
                    Exit For
                End If
            Next
            ' Accepting the changes and refreshing makes the pivot recompute its totals from the
            ' updated table.
            CType(PG.DataSource, DataTable).AcceptChanges()
            PG.RefreshData()
        End If
    End Sub

End Class
