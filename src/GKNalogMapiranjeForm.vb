' Lets the user pair a fixed list of ledger field names with the column headers of an Excel
' workbook, then sends the workbook rows and those pairs to the CloudGK service. Browsing opens
' the file through OLE DB with the provider picked in cboAce, reads the sheets into retDS and
' lists the column names in LBExcel, while LBBaza holds the field names. Mapping moves one item
' from each list into LBRezultat as "field -> column", and unmapping parses that text back. Saving
' stores the pairs in the firm settings, reads the workbook again, adds a "Par" table and calls
' the service. Clicking lblMapiranje restores the stored pairs, but only after a workbook has been
' read.
Imports System.Data.OleDb

Public Class GKNalogMapiranjeForm

    ''' <summary>
    ''' Field names offered for mapping; Load copies them into LBBaza, and mapping or unmapping then
    ''' moves them between LBBaza and LBRezultat.
    ''' </summary>
    Dim listaBaze() As String = New String() {"GKM_KONTO", "GKM_PARTNER", "GKM_VN", "GKM_NALOG", "GKM_DATNALOG", "GKM_DOK", "GKM_DATDOK", "GKM_DUGUJE", "GKM_POTRAZUJE", "GKM_OPIS", "GKM_DPO", "GKM_OBRJED"}
    ''' <summary>
    ''' Shared by btnBrowse_Click, lblMapiranje_Click and Snimi; each workbook read replaces it.
    ''' </summary>
    Dim retDS As System.Data.DataSet

    ''' <summary>
    ''' Invoked with ("", True) only after the service import returns an empty string, just before
    ''' the form closes.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing
    Private Sub GKNalogMapiranjeForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Resursi()
        PopulateCboACE()

        For Each sBaza As String In listaBaze
            LBBaza.Items.Add(sBaza)
        Next


    End Sub
    Private Sub Resursi()
        Me.Text = "Import Excel"
        btnIzlaz.Text = LR(15, 1)
        btnSnimi.Text = LR(162, 0)
    End Sub
    ''' <summary>
    ''' Builds the provider lookup; btnBrowse_Click and Snimi map value 0 to ACE 14, 1 to ACE 12 and
    ''' any other value to Jet 4.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim tblDatum As New DataTable
        tblDatum.Columns.Add("DM", GetType(String))
        tblDatum.Columns.Add("VM", GetType(Int16))
        Dim dr As DataRow
        dr = tblDatum.NewRow
        dr("VM") = CShort(0)
        dr("DM") = "ACE 14"
        tblDatum.Rows.Add(dr)

        dr = tblDatum.NewRow
        dr("VM") = CShort(1)
        dr("DM") = "ACE 12"
        tblDatum.Rows.Add(dr)

        dr = tblDatum.NewRow
        dr("VM") = CShort(2)
        dr("DM") = "Jet 4"
        tblDatum.Rows.Add(dr)

        cboAce.Properties.DataSource = tblDatum
        cboAce.Properties.ValueMember = "VM"
        cboAce.Properties.DisplayMember = "DM"
        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboAce.Properties.Columns.Add(col)
        ' Preselects value 1, the ACE 12 row.
        cboAce.EditValue = CShort(1)
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        ' Any value other than 0 or 1 falls through to the Jet 4 branch below.
        Dim iTipDB As Int16 = cboAce.EditValue

        OpenFD.FilterIndex = 1
        OpenFD.DefaultExt = "xls"
        OpenFD.Filter = "XLS files (*.xls;*.xlsx)|*.xls;*.xlsx|XLS Files (*.xls)|*.xls|XLSX Files (*.xlsx)|*.xlsx"

        If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            txtDatoteka.Text = OpenFD.FileName

            ' HDR=Yes makes the provider take the first sheet row as column names, so LBExcel
            ' shows header texts; the Jet 4 string leaves HDR out and uses the provider default.
            Dim sHeaderInRows As String = "Yes"


            Dim myExcelFileConJet4 As String _
                = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                   & Me.txtDatoteka.Text _
                   & ";Extended Properties=""Excel 8.0;"""

            Dim myExcelFileConAce12 As String _
            = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" _
               & Me.txtDatoteka.Text _
               & ";Extended Properties='Excel 12.0;HDR=" & sHeaderInRows & ";'"

            Dim myExcelFileConAce14 As String _
            = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" _
               & Me.txtDatoteka.Text _
               & ";Extended Properties=""Excel 12.0;HDR=" & sHeaderInRows & ";"""

            Dim aceCNN As OleDbConnection


            ' If Open fails in any branch, the full exception text is shown and the method
            ' returns, so txtDatoteka already shows the new path while LBExcel keeps its old
            ' items.
            If (iTipDB = 0) Then
                Try
                    aceCNN = New OleDbConnection(myExcelFileConAce14)
                    aceCNN.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Return
                End Try
            ElseIf (iTipDB = 1) Then
                Try
                    aceCNN = New OleDbConnection(myExcelFileConAce12)
                    aceCNN.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Return
                End Try
            Else
                Try
                    aceCNN = New OleDbConnection(myExcelFileConJet4)
                    aceCNN.Open()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Return
                End Try
            End If

            Dim iRowIndex As Int32 = 0

            If (aceCNN.State = System.Data.ConnectionState.Open) Then


                Dim aceDT As New DataTable
                Try
                ' The fourth restriction filters on TABLE_TYPE, so only entries the provider
                ' reports as "TABLE" are read.
                aceDT = aceCNN.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

                For Each aceRow As DataRow In aceDT.Rows

                    Dim sTableName As String = aceRow.Item("TABLE_NAME").ToString

                    Dim MyCommand As New OleDbCommand("SELECT * FROM [" & sTableName & "]", aceCNN)
                    MyCommand.CommandType = CommandType.Text

                    Dim DTRet As New DataTable(sTableName)

                    ' A new DataSet is created on every pass, so after the loop retDS holds only
                    ' the table from the last schema row.
                    retDS = New DataSet()

                    retDS.Tables.Add(DTRet)

                    Dim adaptUp As New OleDbDataAdapter(MyCommand)

                    adaptUp.Fill(DTRet)

                    adaptUp.Dispose()

                Next


                Finally
                    ' The connection is closed even if Fill throws; the exception still leaves the
                    ' method.
                    aceCNN.Close()
                End Try
            End If

            aceCNN.Dispose()

            iRowIndex = 0
            LBExcel.Items.Clear()

            ' Lists the columns of retDS.Tables(0), which is that last table read.
            For iRowIndex = 0 To (retDS.Tables(0).Columns.Count - 1)
                LBExcel.Items.Add(retDS.Tables(0).Columns(iRowIndex).ColumnName)
            Next

        End If

    End Sub

    Private Sub btnMapiraj_Click(sender As Object, e As EventArgs) Handles btnMapiraj.Click
        ' Both a field and a column must be selected; removing both items below keeps each name in
        ' only one list at a time.
        If ((LBBaza.SelectedItem Is Nothing) Or (LBExcel.SelectedItem Is Nothing)) Then
            Return
        End If

        Dim sBazaItem As String = LBBaza.SelectedItem.ToString
        Dim sExcelItem As String = LBExcel.SelectedItem.ToString

        LBBaza.Items.RemoveAt(LBBaza.SelectedIndex)
        LBExcel.Items.RemoveAt(LBExcel.SelectedIndex)

        ' The " -> " format with a space on each side is what btnRazduzi_Click, UcitajMapiranje
        ' and Snimi parse.
        LBRezultat.Items.Add(sBazaItem + " -> " + sExcelItem)
        btnSnimi.Enabled = True
        btnRazduzi.Enabled = True

        ' Mapping is switched off once either side has nothing left to pair.
        If (LBBaza.Items.Count = 0 OrElse LBExcel.Items.Count = 0) Then
            btnMapiraj.Enabled = False
        End If
    End Sub

    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        If ((LBRezultat.SelectedItem Is Nothing)) Then
            Return
        End If

        Dim sRezultatVal As String = LBRezultat.SelectedItem.ToString
        Dim iIndexOfArrow As Integer

        Dim sBaza As String = String.Empty
        Dim sExcel As String = String.Empty


        iIndexOfArrow = sRezultatVal.IndexOf("->")

        If Not (iIndexOfArrow = -1) Then
            ' Length iIndexOfArrow - 1 drops the space before the arrow: for "GKM_VN -> Iznos" the
            ' arrow is at 7, giving "GKM_VN", and Substring(9) gives " Iznos", trimmed to "Iznos".
            sBaza = sRezultatVal.Substring(0, iIndexOfArrow - 1)
            sBaza = sBaza.Trim
            sExcel = sRezultatVal.Substring(iIndexOfArrow + 2)
            sExcel = sExcel.Trim
            ' Items are appended at the end, so the lists do not regain their original order.
            LBBaza.Items.Add(sBaza)
            LBExcel.Items.Add(sExcel)

            LBRezultat.Items.RemoveAt(LBRezultat.SelectedIndex)
        End If

        btnMapiraj.Enabled = True

        If (LBRezultat.Items.Count = 0) Then
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
        End If

    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Joins all LBRezultat entries with "|" and writes them to the ImportNaloga firm setting,
    ''' updating it when present and adding it otherwise, then persists it through
    ''' SnimiPromjeneFirmaSettings.
    ''' </summary>
    Private Sub SnimiMapiranje()

        Dim sTotalString As String = String.Empty

        For i As Int32 = 0 To (LBRezultat.Items.Count - 1)
            ' The first entry is taken without a separator; an empty LBRezultat stores an empty
            ' string.
            If (String.IsNullOrEmpty(sTotalString)) Then
                sTotalString = LBRezultat.Items(i).ToString
            Else
                sTotalString = sTotalString + "|" + LBRezultat.Items(i).ToString
            End If
        Next

        If FirmaSettings.Contains(FirmaSettingsEnum.ImportNaloga.ToString) Then
            FirmaSettings.Item(FirmaSettingsEnum.ImportNaloga.ToString).Value1 = sTotalString
            FirmaSettings.Item(FirmaSettingsEnum.ImportNaloga.ToString).Value2 = ""

        Else
            Dim oFS As New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ImportNaloga.ToString
            oFS.Value1 = sTotalString
            oFS.Value2 = ""
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ImportNaloga.ToString)
        End If

        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ImportNaloga.ToString)

    End Sub

    Private Sub lblMapiranje_Click(sender As Object, e As EventArgs) Handles lblMapiranje.Click
        ' Restoring needs a read workbook because it removes the stored column names from LBExcel.
        If (retDS IsNot Nothing AndAlso retDS.Tables.Count > 0 AndAlso retDS.Tables(0).Columns.Count > 0) Then UcitajMapiranje()
    End Sub

    ''' <summary>
    ''' Adds each stored "field -&gt; column" entry to LBRezultat and removes the first
    ''' case-insensitive match of each side from LBBaza and LBExcel. An entry is added even when its
    ''' field or column is not found in the lists.
    ''' </summary>
    Private Sub UcitajMapiranje()
        Dim sSource As String = ""
        If FirmaSettings.Contains(FirmaSettingsEnum.ImportNaloga.ToString) Then
            sSource = FirmaSettings.Item(FirmaSettingsEnum.ImportNaloga.ToString).Value1
        End If

        Dim iIndexOfArrow As Integer

        Dim sBaza As String = String.Empty
        Dim sExcel As String = String.Empty

        If Not (String.IsNullOrEmpty(sSource)) Then
            Dim textArr() As String
            ' Splitting on "|" reverses the join done in SnimiMapiranje.
            textArr = FirmaSettings.Item(FirmaSettingsEnum.ImportNaloga.ToString).Value1.ToString.Split("|"c)
            For ix As Integer = 0 To textArr.GetLength(0) - 1

                iIndexOfArrow = -1
                sBaza = String.Empty
                sExcel = String.Empty

                Dim sMapiranje As String = textArr(ix).ToString()

                LBRezultat.Items.Add(sMapiranje)

                iIndexOfArrow = sMapiranje.IndexOf("->")

                If Not (iIndexOfArrow = -1) Then
                    sBaza = sMapiranje.Substring(0, iIndexOfArrow - 1)
                    sBaza = sBaza.Trim
                    sExcel = sMapiranje.Substring(iIndexOfArrow + 2)
                    sExcel = sExcel.Trim
                End If

                If Not (String.IsNullOrEmpty(sBaza)) Then
                    For pBaza As Int32 = 0 To (LBBaza.Items.Count - 1)
                        Dim sForGrid As String = LBBaza.Items(pBaza).ToString()
                        If (String.Compare(sBaza, sForGrid, True) = 0) Then
                            ' Exit For right after RemoveAt is required because the loop bound was
                            ' fixed before removal; going on would index past the shortened list.
                            LBBaza.Items.RemoveAt(pBaza)
                            Exit For
                        End If
                    Next
                End If

                If Not (String.IsNullOrEmpty(sExcel)) Then
                    For pExcel As Int32 = 0 To (LBExcel.Items.Count - 1)
                        Dim sForGrid As String = LBExcel.Items(pExcel).ToString()
                        If (String.Compare(sExcel, sForGrid, True) = 0) Then
                            LBExcel.Items.RemoveAt(pExcel)
                            Exit For
                        End If
                    Next
                End If


            Next

        End If

        ' Button states are recomputed from the list counts, the same rules btnMapiraj_Click and
        ' btnRazduzi_Click apply.
        If (LBRezultat.Items.Count = 0) Then
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
        Else
            btnSnimi.Enabled = True
            btnRazduzi.Enabled = True
        End If


        If (LBExcel.Items.Count = 0 OrElse LBBaza.Items.Count = 0) Then
            btnMapiraj.Enabled = False
        Else
            btnMapiraj.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the mapping before anything else, so it is kept even if reading or the import fails.
    ''' It then builds the "Par" table of field and column pairs, reads the workbook again with the
    ''' current path and provider, and sends the result to the service.
    ''' </summary>
    Private Sub Snimi()

        Dim iTipDB As Int16 = cboAce.EditValue

        SnimiMapiranje()

        Dim DTMapiranje As New DataTable("Par")
        DTMapiranje.Columns.Add("sBaza", GetType(String))
        DTMapiranje.Columns.Add("sExcel", GetType(String))

        Dim dR As DataRow
        Dim sBaza As String = String.Empty
        Dim sExcel As String = String.Empty
        Dim iIndexOfArrow As Integer

        For i As Int32 = 0 To (LBRezultat.Items.Count - 1)

            iIndexOfArrow = -1
            sBaza = String.Empty
            sExcel = String.Empty

            iIndexOfArrow = LBRezultat.Items(i).ToString.IndexOf("->")

            If Not (iIndexOfArrow = -1) Then
                sBaza = LBRezultat.Items(i).ToString.Substring(0, iIndexOfArrow - 1)
                sBaza = sBaza.Trim
                sExcel = LBRezultat.Items(i).ToString.Substring(iIndexOfArrow + 2)
                sExcel = sExcel.Trim

                ' Only entries containing "->" become rows; others are skipped.
                dR = DTMapiranje.NewRow
                dR("sBaza") = sBaza
                dR("sExcel") = sExcel
                DTMapiranje.Rows.Add(dR)
            End If
        Next

        Dim sHeaderInRows As String = "Yes"

        Dim myExcelFileConJet4 As String _
                = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                   & Me.txtDatoteka.Text _
                   & ";Extended Properties=""Excel 8.0;"""

        Dim myExcelFileConAce12 As String _
                = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" _
                   & Me.txtDatoteka.Text _
                   & ";Extended Properties='Excel 12.0;HDR=" & sHeaderInRows & ";'"

        Dim myExcelFileConAce14 As String _
                = "Provider=Microsoft.ACE.OLEDB.14.0;Data Source=" _
                   & Me.txtDatoteka.Text _
                   & ";Extended Properties=""Excel 12.0;HDR=" & sHeaderInRows & ";"""

        Dim aceCNN As OleDbConnection


        If (iTipDB = 0) Then
            Try
                aceCNN = New OleDbConnection(myExcelFileConAce14)
                aceCNN.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Return
            End Try
        ElseIf (iTipDB = 1) Then
            Try
                aceCNN = New OleDbConnection(myExcelFileConAce12)
                aceCNN.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Return
            End Try
        Else

            Try
                aceCNN = New OleDbConnection(myExcelFileConJet4)
                aceCNN.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Return
            End Try

        End If


        If (aceCNN.State = System.Data.ConnectionState.Open) Then


            Dim aceDT As New DataTable
            Try
            aceDT = aceCNN.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

            ' dR, declared as a DataRow above, is reused as the loop variable over the schema
            ' rows.
            For Each dR In aceDT.Rows

                Dim sTableName As String = dR.Item("TABLE_NAME").ToString

                Dim MyCommand As New OleDbCommand("SELECT * FROM [" & sTableName & "]", aceCNN)
                MyCommand.CommandType = CommandType.Text

                Dim DTRet As New DataTable(sTableName)

                ' As in btnBrowse_Click, each pass replaces retDS, so the sent DataSet holds the
                ' last sheet at index 0 and "Par" at index 1.
                retDS = New DataSet("DS")

                retDS.Tables.Add(DTRet)

                Dim adaptUp As New OleDbDataAdapter(MyCommand)

                adaptUp.Fill(DTRet)

                adaptUp.Dispose()

                ' A copy is added because a DataTable can belong to only one DataSet, and a new
                ' DataSet is made on each pass.
                retDS.Tables.Add(DTMapiranje.Copy())

            Next


            Finally
                aceCNN.Close()
            End Try
        End If

        aceCNN.Dispose()

        Dim sRet As String = ""

        ' The client signs in with the global auto-login user name and password, and its endpoint
        ' address comes from Get_BL_Service_URI.
        Dim oCGK As New CloudGK.CloudGKClient

        oCGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oCGK.ClientCredentials.UserName.Password = gAutoLoginPassword

        oCGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' A non-empty return is shown as a warning and ends the method, so the form stays open
            ' and the callback is not invoked.
            sRet = oCGK.GKNalozi_ImportExcel(gFirmaGUID, retDS)

            If (sRet <> "") Then
                WarningMessage(sRet)

                Return
            End If

        Catch ex As Exception
            ' A failed call is reported through GlobalServiceMessage, and the form stays open.
            GlobalServiceMessage("GKNalogMapiranjeForm-Snimi", ex.ToString)
            Return
        Finally
            ' Close can throw on a faulted WCF channel; Abort then tears it down without the
            ' graceful shutdown.
            Try
                oCGK.Close()
            Catch
                oCGK.Abort()
            End Try
        End Try

        ' Reached only after a successful import, which then notifies the caller and closes the
        ' form.
        retDS.Dispose()

        If Not (myCallBack Is Nothing) Then
            myCallBack.Invoke("", True)
        End If

        Me.Close()

    End Sub


End Class
