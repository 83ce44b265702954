' A form that loads a pivot grid of percentage rows from the CloudGK service, keyed on the firm,
' myVN, myNalog and myDatNalog. The user edits POSTO cells, and each edit is written back into the
' bound DataTable. Saving requires every column grand total to be 100. The form then hands the
' callback a sorted copy with the zero rows removed. The constructor restores the window and grid
' layout before Load runs, and MyLoading keeps the options lookup from acting while Load fills the
' controls.
Imports DevExpress.XtraEditors

Public Class SSRasporedTroskova
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The caller sets these four fields before showing the form; the date goes to the service as a
    ''' string made with CStr.
    ''' </summary>
    Friend myVN As String = ""
    Friend myNalog As String = ""
    Friend myDatNalog As Date = Nothing
    ''' <summary>
    ''' Receives Nothing when the user exits and the filtered table when the user saves.
    ''' </summary>
    Friend myCallBack As PravilaIzvodaDelegat = Nothing
    Private retValue As DataTable = New DataTable()
    Private MyLoading As Boolean = True
    ''' <summary>
    ''' The grid layout file; LoadUserSettings restores anything only while this file exists, so
    ''' deleting it resets the form.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SSRasporedTroskova_PG.xml"

    Private Sub SSRasporedTroskova_Load(sender As Object, e As EventArgs) Handles Me.Load
        MyLoading = True
        Resursi()
        PopulateComboOpcije()
        PopulateGRID()
        MyLoading = False
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Runs in the constructor so StartPosition, size and location are set before the form is
        ' shown.
        LoadUserSettings()
    End Sub

    Private Sub Resursi()
        Text = modPomocneFunkcije.LR(2232, -1) & " (" & modPomocneFunkcije.LR(320, -1) & ")"
        cmdExit.Text = modPomocneFunkcije.LR(56, 1)
        cmdSnimi.Text = modPomocneFunkcije.LR(580, 1)
    End Sub

    Private Sub PopulateGRID()
        Dim gkClient As New CloudGK.CloudGKClient()
        gkClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        gkClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        gkClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim poruke As String = String.Empty

        Try
            ' Any message text from the service stops the load before binding, leaving the grid
            ' empty.
            retValue = gkClient.SS_Posto_PopulateGRID(gFirmaGUID, myVN, myNalog, CStr(myDatNalog), poruke).Tables(0)
            gkClient.Close()
            If Not String.IsNullOrWhiteSpace(poruke) Then
                WarningMessage(poruke)
                Exit Sub
            End If
        Catch ex1 As System.Net.WebException
            ' Abort rather than Close on failure; both handlers differ only in the tag passed to
            ' GlobalServiceMessage.
            gkClient.Abort()
            retValue = Nothing
            GlobalServiceMessage("SSRasporedTroskova-PopulateGrid", ex1.ToString)
            Exit Sub
        Catch ex As Exception
            gkClient.Abort()
            retValue = Nothing
            GlobalServiceMessage("SSRasporedTroskova-PopulateGrid2", ex.ToString)
            Exit Sub
        End Try

        ' Reached only when the call succeeded with no messages.
        PG.DataSource = retValue
    End Sub

    ''' <summary>
    ''' Builds a two-row lookup in which ID 0 saves the layout and ID 1 deletes it.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As DataTable = New DataTable("Opcije")
        dt.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", System.Type.GetType("System.String"))

        Dim dr As DataRow

        dr = dt.NewRow()
        dr("ID") = 0
        dr("Naziv") = modPomocneFunkcije.LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr("ID") = 1
        dr("Naziv") = modPomocneFunkcije.LR(62, -1)
        dt.Rows.Add(dr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim columnTemp As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(columnTemp)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If MyLoading Then Exit Sub

        Dim odabir As Object = cboOpcije.EditValue
        If odabir IsNot Nothing Then
            Select Case odabir.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
            End Select

            ' Resetting the value fires this handler again, but the Nothing check makes that
            ' second call do nothing.
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Any failure, such as a missing settings key, is swallowed, and the remaining properties keep
    ''' their designer defaults.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            Try
                ' Keys have the form UserID|FormName|Setting, for example
                ' "5|SSRasporedTroskova|Size" for user 5, with Value1 and Value2 holding the two
                ' numbers.
                Me.StartPosition = CType(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1, System.Windows.Forms.FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
                PG.RestoreLayoutFromXml(putDoXML)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        'memory layout
        PG.SaveLayoutToXml(putDoXML)

        Dim US = New classUserSettings(GetUser().UserID, Me.Name.ToString) With {
                .SettingName = "Size",
                .Value1 = Me.ClientSize.Width,
                .Value2 = Me.ClientSize.Height
            }
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|Size")

        US = New classUserSettings(GetUser().UserID, Me.Name.ToString) With {
                .SettingName = "Location",
                .Value1 = Me.Location.X,
                .Value2 = Me.Location.Y
            }
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|Location")

        ' A StartUp value of 0 is FormStartPosition.Manual, so the saved Location is honoured on
        ' the next open.
        US = New classUserSettings(GetUser().UserID, Me.Name.ToString) With {
                .SettingName = "StartUp",
                .Value1 = 0,
                .Value2 = 0
            }
        GetUser().UserSettings.Save(US, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Only the XML file is removed, and the stored size and location entries stay. Because
        ' they are read only when the file exists, the next open uses the defaults.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' Nothing tells the caller that no allocation was chosen.
        If myCallBack IsNot Nothing Then myCallBack.Invoke(Nothing)
        Me.Close()
    End Sub

    Private Sub cmdSnimi_Click(sender As Object, e As EventArgs) Handles cmdSnimi.Click
        Dim i As Integer = 0
        Dim x As Integer = 0
        Dim y As Integer = 0

        ' Every cell is visited, but the test reads its column's grand total. The first column
        ' whose total is not 100, for example 60 plus 30 giving 90, aborts the save.
        For x = 0 To PG.Cells.ColumnCount - 1
            For y = 0 To PG.Cells.RowCount - 1
                PG.Cells.GetCellInfo(x, y)

                If CDec(PG.Cells.GetCellInfo(x, y).GetColumnGrandTotal(f_POSTO)) <> 100 Then
                    MsgBox("Totali svih osnovia moraju biti 100 (posto)")
                    Exit Sub
                End If
            Next
        Next

        If PG.DataSource Is Nothing Then Exit Sub
        Dim rtValue As DataTable = New DataTable()
        rtValue = DirectCast(PG.DataSource, DataTable).Copy

        ' Iterates backwards so that RemoveAt does not shift rows that have not been visited yet.
        For i = rtValue.Rows.Count - 1 To 0 Step -1
            If rtValue.Rows(i)("POSTO") = 0D Then
                rtValue.Rows.RemoveAt(i)
            End If
        Next
        rtValue.AcceptChanges()

        ' ToTable returns a new table in SIFRA then OBRJED order, so the source table can be
        ' disposed.
        Dim dv As DataView = New DataView(rtValue)
        dv.Sort = "SIFRA, OBRJED"
        rtValue.Dispose()
        rtValue = dv.ToTable
        dv.Dispose()

        ' With no callback the form stays open and nothing is returned.
        If myCallBack IsNot Nothing Then
            myCallBack.Invoke(rtValue.Copy)
            Me.Close()
        End If
    End Sub

    Private Sub PG_EditValueChanged(sender As Object, e As DevExpress.XtraPivotGrid.EditValueChangedEventArgs) Handles PG.EditValueChanged
        ' Only edits to the percentage data field are stored, and an empty editor value becomes 0.
        If e.DataField Is f_POSTO Then
            If NullToPrazno(e.Editor.EditValue) = "" Then e.Editor.EditValue = 0

            ' The row field values supply SIFRA and NAZIV, and the column field value supplies
            ' OBRJED; all three must match to find the single underlying DataTable row.
            Dim sifra As String = PG.GetFieldValue(f_SIFRA, e.RowIndex)
            Dim obrjed As String = PG.GetFieldValue(f_OBRJED, e.ColumnIndex)
            Dim naziv As String = PG.GetFieldValue(f_NAZIV, e.RowIndex)

            For i As Integer = 0 To CType(PG.DataSource, DataTable).Rows.Count - 1
                If CType(PG.DataSource, DataTable).Rows(i)("NAZIV") = naziv Then
                    If CType(PG.DataSource, DataTable).Rows(i)("OBRJED") = obrjed Then
                        If CType(PG.DataSource, DataTable).Rows(i)("SIFRA") = sifra Then
                            Try
                                ' FormatNumber rounds to two decimals, so 33.333 is stored as
                                ' 33.33; if conversion fails, 0 is stored instead.
                                CType(PG.DataSource, DataTable).Rows(i)("POSTO") = FormatNumber(e.Editor.EditValue, 2)
                            Catch
                                CType(PG.DataSource, DataTable).Rows(i)("POSTO") = FormatNumber(0, 2)
                            End Try

                            Exit For
                        End If
                    End If
                End If
            Next

            ' RefreshData recomputes the grand totals that the save check in cmdSnimi_Click reads.
            CType(PG.DataSource, DataTable).AcceptChanges()
            PG.RefreshData()
        End If
    End Sub
End Class
