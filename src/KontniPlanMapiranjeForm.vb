' Lets the user pick an Excel workbook, read its sheets through OLE DB, pair each field in
' listaBaze with one Excel column, and send the workbook data with those pairs to the
' CloudSifrarnici2 import for the chart of accounts. OpenExcel fills retDS and the Excel column
' list. btnMapiraj_Click and btnRazduzi_Click move names between LBBaza, LBExcel and LBRezultat as
' "base -> excel" strings. Snimi parses those strings back, rereads the workbook with the same
' cboAce provider choice, adds the pairs and calls the service. A successful save runs myCallBack
' and closes the form.
Imports DevExpress.XtraEditors.Controls
Imports System.ServiceModel

Public Class KontniPlanMapiranjeForm

    ''' <summary>
    ''' Target fields offered for mapping. The list is reloaded from here on load and after each
    ''' file is opened, so a pair can only use these names.
    ''' </summary>
    Dim listaBaze As String() = {"K_KONTO", "K_OPISKONTA"}
    ''' <summary>
    ''' Shared by OpenExcel and Snimi. Each rebuilds it from the workbook, and Snimi sends it to the
    ''' service.
    ''' </summary>
    Dim retDS As DataSet

    ''' <summary>
    ''' Optional callback, run only after the service returns an empty result, just before the form
    ''' closes.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub KontniPlanMapiranjeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCboACE()

        For Each s In listaBaze
            LBBaza.Items.Add(s)
        Next

    End Sub

    Private Sub Resursi()
        Me.Text = "Import Excel"
        btnIzlaz.Text = modPomocneFunkcije.LR(15, 1)
        btnSnimi.Text = modPomocneFunkcije.LR(162, 0)
    End Sub

    ''' <summary>
    ''' Value 0 selects the ACE 14.0 provider, 1 selects ACE 12.0, and 2 or any other value selects
    ''' Jet 4.0. EditValue is set as Int16 1 to match the VM column type, so ACE 12 is preselected.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim dt As New DataTable

        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(Int16))

        Dim tRed As DataRow
        tRed = dt.NewRow
        tRed.Item("VM") = 0
        tRed.Item("DM") = "ACE 14"
        dt.Rows.Add(tRed)

        tRed = dt.NewRow
        tRed.Item("VM") = 1
        tRed.Item("DM") = "ACE 12"
        dt.Rows.Add(tRed)

        tRed = dt.NewRow
        tRed.Item("VM") = 2
        tRed.Item("DM") = "Jet 4"
        dt.Rows.Add(tRed)

        cboAce.Properties.DataSource = dt
        cboAce.Properties.ValueMember = "VM"
        cboAce.Properties.DisplayMember = "DM"

        Dim ci As New LookUpColumnInfo("DM", "DM", 100)
        cboAce.Properties.Columns.Add(ci)
        cboAce.EditValue = Int16.Parse("1")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        OpenExcel()
    End Sub


    ''' <summary>
    ''' On OK, opens the chosen file with the cboAce provider, loads each worksheet reported by the
    ''' schema, then resets all three lists and fills LBExcel with the column names of the first
    ''' table in retDS. If opening fails, the exception text is shown and the lists keep their
    ''' earlier content.
    ''' </summary>
    Private Sub OpenExcel()
        Dim iAce As Int16 = cboAce.EditValue
        OpenFD.FilterIndex = 1
        OpenFD.DefaultExt = "xls"
        OpenFD.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"
        If OpenFD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.txtDatoteka.Text = OpenFD.FileName

            ' HDR=Yes makes the provider treat the first sheet row as column names, which are what
            ' LBExcel later lists.
            Dim hdr As String = "Yes"
            Dim ConnectionString2 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "" & _
                                                Me.txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
            Dim ConnectionString12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Me.txtDatoteka.Text & _
                                ";Extended Properties='Excel 12.0 Xml;HDR=" & hdr & ";'"

            Dim ConnectionString14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" + Me.txtDatoteka.Text + _
                                ";Extended Properties=""Excel 12.0;HDR=" & hdr & ";"""

            Dim command As OleDb.OleDbCommand
            Dim iConnection As OleDb.OleDbConnection

            If iAce = 0 Then
                Try
                    'Staro ACE 14
                    iConnection = New OleDb.OleDbConnection(ConnectionString14)
                    iConnection.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            ElseIf iAce = 1 Then
                Try
                    'Novo 12
                    iConnection = New OleDb.OleDbConnection(ConnectionString12)
                    iConnection.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            Else
                Try
                    'Staro Jet4
                    iConnection = New OleDb.OleDbConnection(ConnectionString2)
                    iConnection.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try


            End If


            If iConnection.State = ConnectionState.Open Then
                Dim dtTablica As New DataTable
                ' Restricting the schema to type TABLE yields the workbook's sheets. Each
                ' TABLE_NAME is bracketed in the SELECT so that names with spaces or a trailing $
                ' still parse.
                dtTablica = iConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, _
                         New Object() {Nothing, Nothing, Nothing, "TABLE"})

                For Each dRed As DataRow In dtTablica.Rows

                    Dim naziv_sifrarnika = dRed("TABLE_NAME").ToString
                    command = New OleDb.OleDbCommand("SELECT * FROM [" & naziv_sifrarnika & "]", iConnection)
                    command.CommandType = CommandType.Text

                    Dim tbl As New DataTable(naziv_sifrarnika)
                    retDS = New DataSet
                    retDS.Tables.Add(tbl)

                    Dim da As New OleDb.OleDbDataAdapter(command)
                    da.Fill(tbl)
                    da.Dispose()
                Next

                iConnection.Close()
            End If
            iConnection.Dispose()

            ' Clearing the lists discards pairs made for an earlier file. Save and unpair stay
            ' disabled until a new pair exists.
            LBExcel.Items.Clear()
            LBRezultat.Items.Clear()
            LBBaza.Items.Clear()
            For Each s In listaBaze
                LBBaza.Items.Add(s)
            Next
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
            btnMapiraj.Enabled = True
            Dim i As Integer = 0
            For i = 0 To retDS.Tables(0).Columns.Count - 1
                LBExcel.Items.Add(retDS.Tables(0).Columns(i).ColumnName)
            Next
        End If

    End Sub

    
    ''' <summary>
    ''' Moves the selected base field and the selected Excel column into one result line, so each
    ''' name can be used in at most one pair. Nothing happens unless both lists have a selection.
    ''' Mapping is disabled once either source list is empty.
    ''' </summary>
    Private Sub btnMapiraj_Click(sender As Object, e As EventArgs) Handles btnMapiraj.Click
        If LBBaza.SelectedItem Is Nothing Or LBExcel.SelectedItem Is Nothing Then
        Else
            Dim sBaza As String
            Dim sExcel As String

            sBaza = LBBaza.SelectedItem.ToString
            sExcel = LBExcel.SelectedItem.ToString

            LBBaza.Items.RemoveAt(LBBaza.SelectedIndex)
            LBExcel.Items.RemoveAt(LBExcel.SelectedIndex)

            LBRezultat.Items.Add(sBaza & " -> " & sExcel)

            btnSnimi.Enabled = True
            btnRazduzi.Enabled = True

            If LBBaza.Items.Count = 0 OrElse LBExcel.Items.Count = 0 Then
                btnMapiraj.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits the selected result line at "-&gt;" and appends both halves back to their source
    ''' lists. For "K_KONTO -&gt; A", IndexOf gives 8, Substring(0, 7) gives "K_KONTO", and
    ''' Substring(10).Trim gives "A".
    ''' </summary>
    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        If LBRezultat.SelectedItem Is Nothing Then
        Else
            Dim sPar As String
            sPar = LBRezultat.SelectedItem.ToString

            Dim iLoc As Integer
            Dim sBaza As String = String.Empty
            Dim sExcel As String = String.Empty

            iLoc = sPar.IndexOf("->")
            If iLoc <> -1 Then
                sBaza = sPar.Substring(0, iLoc - 1)
                sBaza = sBaza.Trim
                sExcel = sPar.Substring(iLoc + 2)
                sExcel = sExcel.Trim

                LBBaza.Items.Add(sBaza)
                LBExcel.Items.Add(sExcel)

                LBRezultat.Items.RemoveAt(LBRezultat.SelectedIndex)
            End If

            btnMapiraj.Enabled = True

            If LBRezultat.Items.Count = 0 Then
                btnSnimi.Enabled = False
                btnRazduzi.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()

    End Sub

    ''' <summary>
    ''' Converts each result line into a row of the "Par" table, reads the workbook again, and adds
    ''' a copy of "Par" beside the sheet data. It then passes this with gFirmaGUID and the delete
    ''' flag to Konta_ImportExcel.
    ''' </summary>
    Private Sub Snimi()
        ' Only the delete-everything option asks for confirmation. gYesNo is read after ShowYesNo
        ' returns, and a NO answer stops before anything is read or sent.
        If chkBrisiSVE.Checked Then
            ShowYesNo("Selektirali ste brisanje komplenog kontnog plana u bazi. " & _
                      "Sve postojeće veze, ako postoje, (Moja firma, definiranje skladišta, knjiženi dokumenti itd.) je moguće da postanu neispravne.", "Da li ste siguni da želite nastaviti?", "POTVRDA", False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If

        End If

        Dim tPovratnaTablica As New DataTable("Par")
        tPovratnaTablica.Columns.Add("sBaza", GetType(String))
        tPovratnaTablica.Columns.Add("sExcel", GetType(String))

        Dim tRed As DataRow

        Dim iLoc As Integer
        Dim sBaza As String = String.Empty
        Dim sExcel As String = String.Empty

        Dim i As Integer
        For i = 0 To LBRezultat.Items.Count - 1
            iLoc = -1
            sBaza = String.Empty
            sExcel = String.Empty

            ' Uses the same split rule as btnRazduzi_Click, so the text built by btnMapiraj_Click
            ' must keep its " -> " separator. Lines without "->" are skipped.
            iLoc = LBRezultat.Items(i).ToString.IndexOf("->")
            If iLoc <> -1 Then
                sBaza = LBRezultat.Items(i).ToString.Substring(0, iLoc - 1)
                sBaza = sBaza.Trim
                sExcel = LBRezultat.Items(i).ToString.Substring(iLoc + 2)
                sExcel = sExcel.Trim

                tRed = tPovratnaTablica.NewRow
                tRed.Item("sBaza") = sBaza
                tRed.Item("sExcel") = sExcel
                tPovratnaTablica.Rows.Add(tRed)
            End If

        Next

        Dim iAce As Int16 = cboAce.EditValue

        ' These connection strings match those in OpenExcel, so the columns the user paired are
        ' the ones read here.
        Dim hdr As String = "Yes"
        Dim ConnectionString2 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "" & _
                                            Me.txtDatoteka.Text & ";Extended Properties=""Excel 8.0;"""
        Dim ConnectionString12 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Me.txtDatoteka.Text & _
                            ";Extended Properties='Excel 12.0 Xml;HDR=" & hdr & ";'"

        Dim ConnectionString14 As String = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" + Me.txtDatoteka.Text + _
                            ";Extended Properties=""Excel 12.0;HDR=" & hdr & ";"""

        Dim command As OleDb.OleDbCommand
        Dim iConnection As OleDb.OleDbConnection

        If iAce = 0 Then
            Try
                'Staro ACE 14
                iConnection = New OleDb.OleDbConnection(ConnectionString14)
                iConnection.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try

        ElseIf iAce = 1 Then
            Try
                'Novo 12
                iConnection = New OleDb.OleDbConnection(ConnectionString12)
                iConnection.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try

        Else
            Try
                'Staro Jet4
                iConnection = New OleDb.OleDbConnection(ConnectionString2)
                iConnection.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try


        End If


        If iConnection.State = ConnectionState.Open Then
            Dim dtTablica As New DataTable
            dtTablica = iConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, _
                     New Object() {Nothing, Nothing, Nothing, "TABLE"})

            For Each dRed As DataRow In dtTablica.Rows
                Dim naziv_sifrarnika = dRed("TABLE_NAME").ToString
                command = New OleDb.OleDbCommand("SELECT * FROM [" & naziv_sifrarnika & "]", iConnection)
                command.CommandType = CommandType.Text

                Dim tbl As New DataTable(naziv_sifrarnika)
                retDS = New DataSet("DS")
                retDS.Tables.Add(tbl)


                Dim da As New OleDb.OleDbDataAdapter(command)
                da.Fill(tbl)
                da.Dispose()

                ' Each new DataSet gets its own Copy, because a DataTable can belong to only one
                ' DataSet.
                retDS.Tables.Add(tPovratnaTablica.Copy)
            Next

            iConnection.Close()
        End If
        iConnection.Dispose()

        Dim sRez As String = ""

        ' Credentials come from the auto-login globals, and the endpoint address from
        ' Get_BL_Service_URI.
        Dim myProxy As New CloudSifrarnici2.CloudSifrarnici2Client
        myProxy.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        myProxy.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        myProxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

        Try
            sRez = myProxy.Konta_ImportExcel(gFirmaGUID, retDS, chkBrisiSVE.Checked)

            ' A non-empty result is shown as a warning. The form then stays open and the callback
            ' is not run.
            If Not sRez = "" Then
                WarningMessage(sRez)
                Exit Sub
            End If


        Catch ex As Exception
            GlobalServiceMessage("KontniPlanMapiranjeForm-Snimi", ex.ToString)
            Exit Sub
        Finally
            ' Close is called only on an opened channel. A faulted or unopened proxy is aborted
            ' instead.
            If myProxy.State = CommunicationState.Opened Then myProxy.Close() Else myProxy.Abort()
        End Try

        retDS.Dispose()


        If myCallBack IsNot Nothing Then
            myCallBack.Invoke
        End If

        Me.Close()

    End Sub

End Class
