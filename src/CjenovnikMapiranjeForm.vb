' Lets the user pick an Excel workbook, read it through OLE DB with a provider chosen in a lookup,
' and pair fixed database field names with the workbook's column names. Browsing reads the sheet
' data into retDS and lists its columns. btnMapiraj and btnRazduzi move names between the two
' source lists and the result list as "field -> column" strings. Saving rereads the workbook, adds
' a "Par" table parsed back from those strings, and sends the DataSet to a cloud service. On
' success it invokes the caller's callback and closes.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb

Public Class CjenovnikMapiranjeForm
    ''' <summary>
    ''' Field names offered for pairing. The load handler and every browse re-add all of them, so
    ''' each field can be paired at most once per file.
    ''' </summary>
    Dim listaBaze() As String = {"SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA"}
    ''' <summary>
    ''' Filled by OpenExcel and again by Snimi. Each sheet pass replaces it with a new DataSet, so
    ''' only the sheet the schema lists last survives.
    ''' </summary>
    Dim retDS As DataSet

    ''' <summary>
    ''' Invoked only after the service accepts the import, just before the form closes.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing
    ''' <summary>
    ''' Passed both to classSklad and to the service call in Snimi; it stays 0 unless the caller
    ''' sets it.
    ''' </summary>
    Friend mySkladID As Integer = 0

    Private Sub CjenovnikMapiranjeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        PopulateCboACE()

        For Each st As String In listaBaze
            LBBaza.Items.Add(st)
        Next
    End Sub

    Private Sub Resursi()
        Me.Text = "Import Excel"
        btnIzlaz.Text = LR(15, 1)
        btnSnimi.Text = LR(162, 0)
    End Sub

    ''' <summary>
    ''' The values 0, 1 and 2 drive the provider choice in OpenExcel and Snimi: 0 picks the ACE 14
    ''' string, 1 picks ACE 12, and any other value picks Jet 4.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim dt As New DataTable
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(Short))

        Dim dr As DataRow = dt.NewRow
        dr("VM") = CShort(0)
        dr("DM") = "ACE 14"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(1)
        dr("DM") = "ACE 12"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(2)
        dr("DM") = "Jet 4"
        dt.Rows.Add(dr)

        cboAce.Properties.DataSource = dt
        cboAce.Properties.ValueMember = "VM"
        cboAce.Properties.DisplayMember = "DM"
        Dim aceColumni As New LookUpColumnInfo("DM", "DM", 100)
        cboAce.Properties.Columns.Add(aceColumni)

        ' Starts on ACE 12, so browsing without touching the lookup uses the ACE 12 string.
        cboAce.EditValue = CShort(1)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        OpenExcel()
    End Sub

    Private Sub OpenExcel()
        ' EditValue is converted implicitly to Short and compared with the lookup values set in
        ' PopulateCboACE.
        Dim verzijaAce As Short = cboAce.EditValue
        OpenFD.FilterIndex = 1
        OpenFD.DefaultExt = "xls"
        OpenFD.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"

        If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
            Dim HDR As String = "Yes"
            ' Only the two ACE strings carry HDR=Yes, which makes their first row the column
            ' names.
            Dim oleConnStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
            Dim oleConnStr12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & txtDatoteka.Text & ";Extended Properties='Excel 12.0 Xml;HDR=" & HDR & ";'"
            Dim oleConnStr14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 12.0;HDR=" & HDR & ";"""

            Dim oleXL As OleDbConnection

            'Klikom na Ok checkiraj koja je verzija Eksela u pitanju
            'Ace 14, 12, Jet 4

            If verzijaAce = 0 Then
                ' If the connection fails to open, the exception text is shown and the method
                ' returns. The file box already shows the new path, but the lists and retDS keep
                ' their earlier state.
                Try
                    oleXL = New OleDbConnection(oleConnStr14)
                    oleXL.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
            ElseIf verzijaAce = 1 Then
                Try
                    oleXL = New OleDbConnection(oleConnStr12)
                    oleXL.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
            Else
                Try
                    oleXL = New OleDbConnection(oleConnStr)
                    oleXL.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            End If

            Try
                If oleXL.State = ConnectionState.Open Then
                    Dim dt As New DataTable
                    ' The restriction array is catalog, schema, table name, table type, so only
                    ' rows whose type is "TABLE" come back.
                    dt = oleXL.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
                    Dim item As DataRow

                    For Each item In dt.Rows
                        Dim sTableName As String = item("TABLE_NAME").ToString()

                        Dim oleXLcmd As New OleDbCommand("SELECT * FROM [" & sTableName & "]", oleXL)
                        oleXLcmd.CommandType = CommandType.Text
                        Dim dt2 As New DataTable(sTableName)
                        ' A new DataSet is made on every pass. For a workbook listing sheets A$
                        ' then B$, retDS ends up holding only B$.
                        retDS = New DataSet
                        retDS.Tables.Add(dt2)

                        Dim dxlAdapter As New OleDbDataAdapter(oleXLcmd)
                        dxlAdapter.Fill(dt2)
                        dxlAdapter.Dispose()
                    Next

                    oleXL.Close()
                End If
            Finally
                ' Runs even if filling a sheet throws. The exception then leaves the method before
                ' the lists are rebuilt.
                oleXL.Dispose()
            End Try


            Dim i As Integer = 0
            ' This needs at least one sheet to have been read; with none, retDS is still Nothing
            ' here. The lists are cleared first, so only the column names of this file are listed
            ' and every field is unpaired.
            LBExcel.Items.Clear()
            LBRezultat.Items.Clear()
            LBBaza.Items.Clear()
            For Each st As String In listaBaze
                LBBaza.Items.Add(st)
            Next
            ' Save and unpair stay disabled until a pair exists. Pairing is enabled again for the
            ' new column list.
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
            btnMapiraj.Enabled = True
            For i = 0 To retDS.Tables(0).Columns.Count - 1 Step 1
                LBExcel.Items.Add(retDS.Tables(0).Columns(i).ColumnName)
            Next

        End If
    End Sub

    Private Sub btnMapiraj_Click(sender As Object, e As EventArgs) Handles btnMapiraj.Click
        If LBBaza.SelectedItem Is Nothing Or LBExcel.SelectedItem Is Nothing Then Exit Sub
        Dim sbaza As String = LBBaza.SelectedItem.ToString
        Dim sexcel As String = LBExcel.SelectedItem.ToString
        ' Pairs are stored only as this text, e.g. "SKC_NC -> Cijena". btnRazduzi_Click and Snimi
        ' recover both names by locating "->".
        Dim par As String = sbaza & " -> " & sexcel

        LBBaza.Items.RemoveAt(LBBaza.SelectedIndex)
        LBExcel.Items.RemoveAt(LBExcel.SelectedIndex)
        LBRezultat.Items.Add(par)
        btnSnimi.Enabled = True
        btnRazduzi.Enabled = True
        ' Pairing is turned off once either list is empty, because a pair needs one item from
        ' each.
        If LBBaza.Items.Count = 0 OrElse LBExcel.Items.Count = 0 Then btnMapiraj.Enabled = False
    End Sub

    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        If LBRezultat.SelectedItem Is Nothing Then Exit Sub
        Dim sResult As String = LBRezultat.SelectedItem.ToString
        Dim baza As String = String.Empty
        Dim excel As String = String.Empty
        Dim i As Integer

        ' Field names contain no "->", so the first match is the separator. For "SKC_NC ->
        ' Cijena", i is 7: Substring(0, 6) gives "SKC_NC" and Substring(9) trimmed gives "Cijena".
        i = sResult.IndexOf("->")
        If i <> -1 Then
            baza = sResult.Substring(0, i - 1)
            baza = baza.Trim
            excel = sResult.Substring(i + 2)
            excel = excel.Trim
            ' The names are appended to the end of their lists, not put back at their earlier
            ' positions.
            LBBaza.Items.Add(baza)
            LBExcel.Items.Add(excel)
            LBRezultat.Items.RemoveAt(LBRezultat.SelectedIndex)
        End If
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
    ''' Builds a two-column "Par" table from the result list, rereads the workbook and sends both to
    ''' the cloud service along with the storage kind and the clear flag.
    ''' </summary>
    Private Sub Snimi()
        Dim dt As New DataTable("Par")
        dt.Columns.Add("sBaza", GetType(String))
        dt.Columns.Add("sExcel", GetType(String))
        Dim dr As DataRow
        Dim i As Integer = -1
        Dim baza As String = String.Empty
        Dim excel As String = String.Empty
        Dim k As Integer

        Dim verzijaAce As Short = cboAce.EditValue

        ' Uses the same "->" parsing as btnRazduzi_Click. An item without the separator adds no
        ' row.
        For k = 0 To LBRezultat.Items.Count - 1 Step 1
            i = -1
            baza = String.Empty
            excel = String.Empty
            i = LBRezultat.Items(k).ToString.IndexOf("->")
            If i <> -1 Then
                baza = LBRezultat.Items(k).ToString.Substring(0, i - 1)
                baza = baza.Trim
                excel = LBRezultat.Items(k).ToString.Substring(i + 2)
                excel = excel.Trim
                dr = dt.NewRow
                dr("sBaza") = baza
                dr("sExcel") = excel
                dt.Rows.Add(dr)
            End If
        Next

        Dim HDR As String = "Yes"
        Dim oleConnStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
        Dim oleConnStr12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & txtDatoteka.Text & ";Extended Properties='Excel 12.0 Xml;HDR=" & HDR & ";'"
        Dim oleConnStr14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" & txtDatoteka.Text & ";Extended Properties=""Excel 12.0;HDR=" & HDR & ";"""
        Dim oleXL As OleDbConnection

        'Ako radiš 64bitnu aplikaciju tada ne možeš raditi sa ACE.OLEDB ... čitaj o tome 
        ' Microsoft Access Database Engine 2010 Redistributable Download details na sljedećem linku: http://www.microsoft.com/en-us/download/details.aspx?id=13255
        'Ace 14, 12, Jet 4

        If verzijaAce = 0 Then
            ' If the connection fails, nothing is sent and the form stays open with its pairs
            ' intact.
            Try
                oleXL = New OleDbConnection(oleConnStr14)
                oleXL.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        ElseIf verzijaAce = 1 Then
            Try
                oleXL = New OleDbConnection(oleConnStr12)
                oleXL.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                oleXL = New OleDbConnection(oleConnStr)
                oleXL.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try

        End If


        Try
            If oleXL.State = ConnectionState.Open Then
                Dim dtExcel As New DataTable
                dtExcel = oleXL.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

                For Each dr In dtExcel.Rows
                    Dim sTableName As String = dr("TABLE_NAME").ToString()

                    Dim oleXLcmd As New OleDbCommand("SELECT * FROM [" & sTableName & "]", oleXL)
                    oleXLcmd.CommandType = CommandType.Text

                    Dim dt2 As New DataTable(sTableName)
                    retDS = New DataSet("DS")
                    retDS.Tables.Add(dt2)

                    Dim dxlAdapter As New OleDbDataAdapter(oleXLcmd)
                    dxlAdapter.Fill(dt2)
                    dxlAdapter.Dispose()
                    ' A copy is added because a DataTable can belong to only one DataSet, and each
                    ' pass builds a new one. The final retDS therefore holds the last sheet plus
                    ' "Par".
                    retDS.Tables.Add(dt.Copy)
                Next

                oleXL.Close()
            End If
        Finally
            oleXL.Dispose()
        End Try

        ' The storage kind read here is passed to the service next to the storage ID; the
        ' classSklad object is disposed straight after.
        Dim sk As New classSklad(CShort(mySkladID))
        Dim VOID As Integer = sk.VrstaSkladista
        sk.Dispose()

        Dim sTarget As String = ""
        ' The client authenticates with the global auto-login user name and password, and its
        ' endpoint comes from Get_BL_Service_URI.
        Dim sc2 As New LineWin.CloudSifrarnici2.CloudSifrarnici2Client
        sc2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        sc2.ClientCredentials.UserName.Password = gAutoLoginPassword
        sc2.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

        Try
            ' An empty return means success. Any other text is shown as a warning and the method
            ' returns, so the callback is not invoked and the form stays open.
            sTarget = sc2.Cjenovnik_ImportExcel(gFirmaGUID, retDS, mySkladID, VOID, ceIsprazni.Checked)
            If sTarget <> "" Then
                WarningMessage(sTarget)
                Exit Sub
            End If
        Catch ex As Exception
            ' Service exceptions are reported under this tag, and the form stays open for another
            ' attempt.
            GlobalServiceMessage("CjenovnikMapiranjeForm-Snimi", ex.ToString)
            Exit Sub
        Finally
            ' Close is attempted only on an opened channel. In every other state Abort releases
            ' it, because closing a faulted WCF channel throws.
            If sc2.State = System.ServiceModel.CommunicationState.Opened Then sc2.Close() Else sc2.Abort()
        End Try

        ' Reached only after a successful import; the failure paths return before this and leave
        ' retDS undisposed.
        retDS.Dispose()

        If myCallBack IsNot Nothing Then myCallBack.Invoke()
        Me.Close()
    End Sub
End Class
