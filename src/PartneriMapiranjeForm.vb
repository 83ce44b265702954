' Lets the user pair partner database fields with the columns of an Excel workbook, then sends the
' workbook data and the pairings to a cloud service for import. Load fills the field list and the
' provider choice, OpenExcel reads the chosen file and lists its column names, and the map and
' unmap buttons move names between the two lists and the result list as "field -> column" strings.
' Snimi parses those strings back into pairs, reads the workbook again through the same provider,
' and posts both tables to the service. The shared retDS DataSet carries the sheet data between
' these steps.
Imports DevExpress.XtraEditors
Imports LineWin.CloudSifrarnici

Public Class PartneriMapiranjeForm
    ''' <summary>
    ''' Field names offered for mapping; the list is refilled from this array on load and each time
    ''' a new file is opened, so it is the single source of the unpaired fields.
    ''' </summary>
    Dim listaBaze As String() = {"P_SIFRA", "P_JIB", "P_PIB_LK", "P_NAZIV", "P_ULICA", "P_ZIP", "P_TEL", "P_FAX", _
                                "P_MOB", "P_EMAIL", "P_TIP", "P_GRADID"}
    ''' <summary>
    ''' Rebuilt on every sheet read, both when a file is opened and again in Snimi, where it is the
    ''' payload sent to the service.
    ''' </summary>
    Dim retDS As DataSet
    ''' <summary>
    ''' Optional delegate the opener can set; it is invoked only after a successful import, just
    ''' before the form closes.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub PartneriMapiranjeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCboACE()
        For Each lit As String In listaBaze
            LBBaza.Items.Add(lit)
        Next
    End Sub

    Private Sub Resursi()
        Me.Text = "Import Excel"
        Me.btnIzlaz.Text = LR(15, 1)
        Me.btnSnimi.Text = LR(162, 0)
    End Sub
    ''' <summary>
    ''' The lookup's value selects the OLE DB provider used by OpenExcel and Snimi: 0 means ACE 14,
    ''' 1 means ACE 12, and any other value means Jet 4.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim dt As New DataTable
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(Int16))

        Dim DR = dt.NewRow
        DR("VM") = CShort(0)
        DR("DM") = "ACE 14"
        dt.Rows.Add(DR)

        DR = dt.NewRow
        DR("VM") = CShort(1)
        DR("DM") = "ACE 12"
        dt.Rows.Add(DR)

        DR = dt.NewRow
        DR("VM") = CShort(2)
        DR("DM") = "Jet 4"
        dt.Rows.Add(DR)

        cboAce.Properties.DataSource = dt
        cboAce.Properties.ValueMember = "VM"
        cboAce.Properties.DisplayMember = "DM"

        Dim colu As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        colu = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)

        cboAce.Properties.Columns.Add(colu)

        ' ACE 12 is the preselected provider, so a user who never touches the lookup gets the ACE
        ' 12 connection string.
        cboAce.EditValue = CShort(1)
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        OpenExcel()
    End Sub

    ''' <summary>
    ''' Opens the file with the provider chosen in the lookup, reads each worksheet the schema lists
    ''' into retDS, and then resets the three lists so the mapping starts from this file's columns.
    ''' On a failed open, the error is shown and the lists keep their previous contents.
    ''' </summary>
    Private Sub OpenExcel()
        Dim ACE As Int16 = cboAce.EditValue

        OpenFD.FilterIndex = 1
        OpenFD.DefaultExt = "xls"
        OpenFD.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"
        If OpenFD.ShowDialog = DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName

            Dim hdr As String = "Yes"
            Dim connOLEDB As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
            ' HDR=Yes makes the first worksheet row the column names, so LBExcel later lists
            ' header cell text rather than generic names.
            Dim connACE12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & txtDatoteka.Text & ";Extended Properties='Excel 12.0 Xml;HDR=" & hdr & ";'"
            Dim connACE14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 12.0;HDR=" & hdr & ";"""

            Dim myConn As OleDb.OleDbConnection
            If ACE = 0 Then
                Try
                    myConn = New OleDb.OleDbConnection(connACE14)
                    myConn.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            ElseIf ACE = 1 Then
                Try
                    myConn = New OleDb.OleDbConnection(connACE12)
                    myConn.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
            Else
                Try
                    myConn = New OleDb.OleDbConnection(connOLEDB)
                    myConn.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
            End If

            ' The schema query with the restriction "TABLE" returns the workbook's sheets and
            ' named ranges, each of which is then read whole with SELECT *.
            If myConn.State = ConnectionState.Open Then
                Dim dtSchema As New DataTable
                dtSchema = myConn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

                For Each dr As DataRow In dtSchema.Rows
                    Dim tablename As String = dr("TABLE_NAME").ToString
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM [" & tablename & "]", myConn)
                    cmd.CommandType = CommandType.Text
                    Dim dt As New DataTable(tablename)
                    retDS = New DataSet()
                    retDS.Tables.Add(dt)
                    Dim da As New OleDb.OleDbDataAdapter(cmd)
                    da.Fill(dt)
                    da.Dispose()

                Next
                myConn.Close()

            End If
            myConn.Dispose()

            ' A new file starts the mapping afresh: only its columns are listed and every field is unpaired.
            LBExcel.Items.Clear()
            LBRezultat.Items.Clear()
            LBBaza.Items.Clear()
            For Each lit As String In listaBaze
                LBBaza.Items.Add(lit)
            Next
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
            btnMapiraj.Enabled = True
            Dim i As Integer = 0
            ' Column names come from the first table in retDS and are used verbatim as the Excel
            ' side of each pair.
            For i = 0 To retDS.Tables(0).Columns.Count - 1 Step 1
                LBExcel.Items.Add(retDS.Tables(0).Columns(i).ColumnName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected field and the selected column out of their lists into one result entry,
    ''' so each field and each column can be paired at most once.
    ''' </summary>
    Private Sub btnMapiraj_Click(sender As Object, e As EventArgs) Handles btnMapiraj.Click
        If LBBaza.SelectedItem Is Nothing Or LBExcel.SelectedItem Is Nothing Then Exit Sub
        Dim RowBaza As String = LBBaza.SelectedItem.ToString
        Dim RowExcel As String = LBExcel.SelectedItem.ToString
        LBBaza.Items.RemoveAt(LBBaza.SelectedIndex)
        LBExcel.Items.RemoveAt(LBExcel.SelectedIndex)
        LBRezultat.Items.Add(RowBaza & " -> " & RowExcel)

        btnSnimi.Enabled = True
        btnRazduzi.Enabled = True

        ' Mapping is disabled once either side runs out, because no further pair can be formed.
        If LBBaza.Items.Count = 0 OrElse LBExcel.Items.Count = 0 Then btnMapiraj.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses one pairing by splitting the entry and returning both names to their source lists.
    ''' </summary>
    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        If LBRezultat.SelectedItem Is Nothing Then Exit Sub

        Dim red As String = LBRezultat.SelectedItem.ToString
        Dim pozicija As Integer
        Dim RowBaza As String = ""
        Dim RowExcel As String = ""
        pozicija = red.IndexOf("->")
        If pozicija <> -1 Then
            ' For "P_SIFRA -> Col", IndexOf gives 8, Substring(0, 7) yields "P_SIFRA" without the
            ' space, and Substring(10) yields " Col", which Trim turns into "Col". The first "->"
            ' is used, and field names never contain it, so a column name containing "->" stays
            ' whole.
            RowBaza = red.Substring(0, pozicija - 1)
            RowBaza = RowBaza.Trim
            RowExcel = red.Substring(pozicija + 2)
            RowExcel = RowExcel.Trim
            LBBaza.Items.Add(RowBaza)
            LBExcel.Items.Add(RowExcel)
            LBRezultat.Items.RemoveAt(LBRezultat.SelectedIndex)
        End If
        ' An unpaired field and column are available again, so mapping is re-enabled even when the
        ' lists had been exhausted.
        btnMapiraj.Enabled = True
        If LBRezultat.Items.Count = 0 Then
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
        End If
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Turns the result list into a "Par" table of sBaza/sExcel pairs, rereads the workbook, sends
    ''' both to the service, and closes the form only when the call returns an empty message.
    ''' </summary>
    Private Sub Snimi()

        Dim dt As New DataTable("Par")
        dt.Columns.Add("sBaza", GetType(String))
        dt.Columns.Add("sExcel", GetType(String))

        Dim red As DataRow
        Dim pozicija As Integer
        Dim RowBaza As String = ""
        Dim RowExcel As String = ""

        Dim ACE As Int16 = cboAce.EditValue

        ' Entries without the separator are skipped; every entry built by btnMapiraj contains it.
        For i As Integer = 0 To LBRezultat.Items.Count - 1 Step 1
            pozicija = -1
            RowBaza = ""
            RowExcel = ""
            pozicija = LBRezultat.Items(i).ToString.IndexOf("->")
            If pozicija <> -1 Then
                RowBaza = LBRezultat.Items(i).ToString.Substring(0, pozicija - 1)
                RowBaza = RowBaza.Trim
                RowExcel = LBRezultat.Items(i).ToString.Substring(pozicija + 2)
                RowExcel = RowExcel.Trim
                red = dt.NewRow
                red("sBaza") = RowBaza
                red("sExcel") = RowExcel
                dt.Rows.Add(red)
            End If
        Next

        ' The connection strings are rebuilt from the current file path and provider, so the data
        ' sent is read again from disk at save time.
        Dim hdr As String = "Yes"
        Dim connOLEDB As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
        Dim connACE12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & txtDatoteka.Text & ";Extended Properties='Excel 12.0 Xml;HDR=" & hdr & ";'"
        Dim connACE14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 12.0;HDR=" & hdr & ";"""

        Dim myConn As OleDb.OleDbConnection
        If ACE = 0 Then
        Try
            myConn = New OleDb.OleDbConnection(connACE14)
            myConn.Open()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ElseIf ACE = 1 Then

            Try
                myConn = New OleDb.OleDbConnection(connACE12)
                myConn.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try

        Else
            Try

                myConn = New OleDb.OleDbConnection(connOLEDB)
                myConn.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If

        If myConn.State = ConnectionState.Open Then
            Dim dtSchema As New DataTable
            dtSchema = myConn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

            For Each dr As DataRow In dtSchema.Rows
                Dim tablename As String = dr("TABLE_NAME").ToString
                Dim cmd As New OleDb.OleDbCommand("SELECT * FROM [" & tablename & "]", myConn)
                cmd.CommandType = CommandType.Text
                Dim dt1 As New DataTable(tablename)
                retDS = New DataSet("DS")
                retDS.Tables.Add(dt1)
                Dim da As New OleDb.OleDbDataAdapter(cmd)
                da.Fill(dt1)
                da.Dispose()

                ' A DataTable can belong to only one DataSet, and retDS is new on each pass, so
                ' the pair table is copied rather than added directly.
                retDS.Tables.Add(dt.Copy)
            Next
            myConn.Close()

        End If
        myConn.Dispose()

        Dim sMess As String = ""
        Dim tcp = New CloudSifrarniciClient

        tcp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        tcp.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is resolved under the key "CloudSifrarnici" and overrides any
        ' configured address.
        tcp.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            ' The company identifier scopes the import; the service answers with an empty string
            ' on success or with a message to display.
            sMess = tcp.Partneri_ImportExcel(gFirmaGUID, retDS)

            ' A non-empty reply is treated as a refusal, so the form stays open and the mappings
            ' stay in place for another attempt.
            If sMess <> "" Then
                WarningMessage(sMess)
                Exit Sub
            End If

        Catch ex As Exception
            ' Service or transport errors are reported with this form's name as context, and the
            ' form stays open.
            GlobalServiceMessage("PartneriMapiranjeForm-Snimi", ex.ToString)
            Exit Sub
        End Try
        retDS.Dispose()

        ' The opener is notified only on the success path, so it can reload its partner data.
        If Not myCallBack Is Nothing Then
            myCallBack()
        End If

        Me.Close()
    End Sub
End Class
