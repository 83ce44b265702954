' Lets a user pick a server-side stored procedure, fill in up to six of its parameters and run it
' through a WCF service, then shows the returned table in a DevExpress grid for filtering,
' summing, printing and exporting. On load the form fills its lookups and fetches the procedure
' list and the parameter table DTParams in one call. Choosing a procedure reveals one label and
' text box per parameter and stores that parameter's type in the box's ToolTip, which later drives
' date reformatting and input checks. Prikazi copies the typed values into the matching parameter
' rows, sends them as a DataSet, unpacks the XML or zipped reply and, for three named procedures,
' adds computed columns before binding. Exports, printing and the options menu all work on
' whatever is currently bound to GControl, and they name their output from the procedure and its
' parameter values.
Imports LineWin
Imports System.ServiceModel
Imports System.IO
Imports System.Text.Encoding

Public Class SQLForm
    ''' <summary>
    ''' True until SQLForm_Load has filled every lookup, so the EditValueChanged handlers ignore the
    ''' changes made while populating; PopulateCboACE, for one, sets an EditValue.
    ''' </summary>
    Dim myLoading As Boolean = True
    ''' <summary>
    ''' Parameter rows for every procedure, loaded once by PopulateCBOProcedure and filtered by
    ''' sp_name each time a procedure is chosen or run. Prikazi fills values into a filtered copy,
    ''' so typed values are never written back here.
    ''' </summary>
    Dim DTParams As DataTable
    ''' <summary>
    ''' Base caption; Prikazi and ProvjeraPrijenosnica append row counts or timings to it, and the
    ''' post-processing steps reset the caption to it.
    ''' </summary>
    Dim myTitle As String = "SQL Export (" + LR(3077, -1) + ")"
    ''' <summary>
    ''' Path of the file removed by DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_SQLForm.xml"

    Private Sub SQLForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Lookups are filled in this order. If PopulateCBOProcedure's service call fails or
        ' returns a message, the procedure lookup and DTParams stay unset.
        myLoading = True

        Resursi()
        PopulateComboOpcije()
        PopulateCBOProcedure()
        PopulateCboACE()

        myLoading = False
    End Sub

    Public Sub New()

        ' Saved size, position and start mode are applied right after the designer code, so they
        ' override the designer's defaults.
        Me.InitializeComponent()

        Call LoadUserSettings()

    End Sub

    Private Sub Resursi()
        Me.Text = myTitle
        Me.btnPrikazi.Text = LR(1189, 1)
        Me.btnExport.Text = "Export Excel"
        Me.btnExportCSV.Text = "Export CSV"
        Me.btnPrint.Text = LR(160, 0)
        Me.btnIzlaz.Text = LR(56, 1)
    End Sub

    ''' <summary>
    ''' Builds the options menu. The ID values are the keys matched as strings in
    ''' cboOpcije_EditValueChanged, so a new entry needs a matching Case there.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim DT As New DataTable("Opcije")
        DT.Columns.Add("ID", Type.GetType("System.Int16"))
        DT.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim DR As DataRow = DT.NewRow
        DR.Item("ID") = 0
        DR.Item("Naziv") = LR(61, -1)
        DT.Rows.Add(DR)
        DR = DT.NewRow
        DR.Item("ID") = 1
        DR.Item("Naziv") = LR(62, -1)
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 2
        DR.Item("Naziv") = "Copy"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 3
        DR.Item("Naziv") = "Pauk Partneri"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 4
        DR.Item("Naziv") = "Pauk Artikli"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 5
        DR.Item("Naziv") = "Export JSON"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 6
        DR.Item("Naziv") = "Export XML"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 7
        DR.Item("Naziv") = "Export CSV (UF)"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 8
        DR.Item("Naziv") = "Provjera Prijenosnica"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 9
        DR.Item("Naziv") = "Export JSON (Format)"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 10
        DR.Item("Naziv") = "Detach"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 11
        DR.Item("Naziv") = "Inject Excel (podaci)"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 12
        DR.Item("Naziv") = "Export CSV (TAB)"
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("ID") = 13
        DR.Item("Naziv") = "Export CSV (,)"
        DT.Rows.Add(DR)

        cboOpcije.Properties.DataSource = DT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        ' The dropdown shows only the Naziv column; ID stays hidden as the value.
        Dim renameColumn1 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(renameColumn1)
    End Sub

    ''' <summary>
    ''' Runs the chosen menu action at once and then clears the selection, so the lookup works as a
    ''' command menu and the same entry can be picked again.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If myLoading Then Exit Sub

        Dim vart As Object = cboOpcije.EditValue
        If vart Is Nothing Then Exit Sub

        ' EditValue is the Int16 ID; comparing its string form keeps the Case labels independent
        ' of the boxed numeric type.
        Select Case vart.ToString
            Case Is = "0"
                SaveUserSettings()
            Case Is = "1"
                DeleteUserSettings()
            Case Is = "2"
                SelectAllCopy()
            Case Is = "3"
                TestProc()
            Case Is = "4"
                TestProc2()
            Case Is = "5"
                ' Same name rule as ImeIzvoza: the procedure text, then each visible parameter
                ' value, with spaces turned into underscores. For example, "Sales by group" with
                ' values "5" and "A B" gives "Sales_by_group_5_A_B".
                Dim FN As String = ""
                FN = cboProcedura.Text.Replace(" ", "_").Trim
                If txt1.Visible Then FN = FN + "_" + txt1.Text.Replace(" ", "_").Trim
                If txt2.Visible Then FN = FN + "_" + txt2.Text.Replace(" ", "_").Trim
                If txt3.Visible Then FN = FN + "_" + txt3.Text.Replace(" ", "_").Trim
                If txt4.Visible Then FN = FN + "_" + txt4.Text.Replace(" ", "_").Trim
                If txt5.Visible Then FN = FN + "_" + txt5.Text.Replace(" ", "_").Trim
                If txt6.Visible Then FN = FN + "_" + txt6.Text.Replace(" ", "_").Trim

                Export_DT_JSON(GControl.DataSource, FN)
            Case Is = "6"
                Dim FN As String = ""
                FN = cboProcedura.Text.Replace(" ", "_").Trim
                If txt1.Visible Then FN = FN + "_" + txt1.Text.Replace(" ", "_").Trim
                If txt2.Visible Then FN = FN + "_" + txt2.Text.Replace(" ", "_").Trim
                If txt3.Visible Then FN = FN + "_" + txt3.Text.Replace(" ", "_").Trim
                If txt4.Visible Then FN = FN + "_" + txt4.Text.Replace(" ", "_").Trim
                If txt5.Visible Then FN = FN + "_" + txt5.Text.Replace(" ", "_").Trim
                If txt6.Visible Then FN = FN + "_" + txt6.Text.Replace(" ", "_").Trim

                Export_DT_XML(GControl.DataSource, FN)
            Case Is = "7"
                Export_CSV_CyteRen()
            Case Is = "8"
                ProvjeraPrijenosnica()
            Case Is = "9"
                Dim FN As String = ""
                FN = cboProcedura.Text.Replace(" ", "_").Trim
                If txt1.Visible Then FN = FN + "_" + txt1.Text.Replace(" ", "_").Trim
                If txt2.Visible Then FN = FN + "_" + txt2.Text.Replace(" ", "_").Trim
                If txt3.Visible Then FN = FN + "_" + txt3.Text.Replace(" ", "_").Trim
                If txt4.Visible Then FN = FN + "_" + txt4.Text.Replace(" ", "_").Trim
                If txt5.Visible Then FN = FN + "_" + txt5.Text.Replace(" ", "_").Trim
                If txt6.Visible Then FN = FN + "_" + txt6.Text.Replace(" ", "_").Trim

                Export_DT_JSON_Format(GControl.DataSource, FN)
            Case Is = "10"
                ' Takes the form out of the MDI container and makes fmain its owner, so it floats
                ' as a separate window that still minimises and closes along with fmain.
                Me.MdiParent = Nothing
                Me.Owner = fmain
            Case Is = "11"
                Inject_Excel()
            Case Is = "12"
                ' The tab-separated and comma-separated exports both need a chosen procedure and
                ' bound data. Apart from the separator, they differ only in the last argument:
                ' False here and True for option 13.
                If cboProcedura.Text <> "" AndAlso GControl.DataSource IsNot Nothing Then
                    Dim csvUF As String = ""

                    csvUF = cboProcedura.Text.Replace(" ", "_").Trim
                    If txt1.Visible Then csvUF = csvUF + "_" + txt1.Text.Replace(" ", "_").Trim
                    If txt2.Visible Then csvUF = csvUF + "_" + txt2.Text.Replace(" ", "_").Trim
                    If txt3.Visible Then csvUF = csvUF + "_" + txt3.Text.Replace(" ", "_").Trim
                    If txt4.Visible Then csvUF = csvUF + "_" + txt4.Text.Replace(" ", "_").Trim
                    If txt5.Visible Then csvUF = csvUF + "_" + txt5.Text.Replace(" ", "_").Trim
                    If txt6.Visible Then csvUF = csvUF + "_" + txt6.Text.Replace(" ", "_").Trim

                    Export_GV_CSV(GView, csvUF, vbTab, False)
                End If
            Case Is = "13"
                If cboProcedura.Text <> "" AndAlso GControl.DataSource IsNot Nothing Then
                    Dim csvUF As String = ""

                    csvUF = cboProcedura.Text.Replace(" ", "_").Trim
                    If txt1.Visible Then csvUF = csvUF + "_" + txt1.Text.Replace(" ", "_").Trim
                    If txt2.Visible Then csvUF = csvUF + "_" + txt2.Text.Replace(" ", "_").Trim
                    If txt3.Visible Then csvUF = csvUF + "_" + txt3.Text.Replace(" ", "_").Trim
                    If txt4.Visible Then csvUF = csvUF + "_" + txt4.Text.Replace(" ", "_").Trim
                    If txt5.Visible Then csvUF = csvUF + "_" + txt5.Text.Replace(" ", "_").Trim
                    If txt6.Visible Then csvUF = csvUF + "_" + txt6.Text.Replace(" ", "_").Trim

                    Export_GV_CSV(GView, csvUF, ",", True)
                End If
        End Select

        ' Setting Nothing raises EditValueChanged again; the Nothing check above ends that second
        ' call without doing anything.
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Opens the Excel form in inject mode with the grid's current data. Without a procedure or
    ''' bound data it does nothing.
    ''' </summary>
    Private Sub Inject_Excel()
        If cboProcedura.Text = "" Then Exit Sub
        If GControl.DataSource Is Nothing Then Exit Sub

        Dim f As New ExportToExcelForm
        f.myPosiljac = "SQLForm"
        f.inDT = GControl.DataSource
        f.myIsInjectMode = True
        f.Show()
    End Sub

    Private Sub ParcijalnoGrupiranje()
        GView.OptionsBehavior.AlignGroupSummaryInGroupRow = False
    End Sub

    Private Sub SelectAllCopy()
        ' Selects every grid row so that CopyToClipboard copies the whole result, not just the
        ' focused row.
        GView.SelectAll()
        GView.CopyToClipboard()
    End Sub

    ''' <summary>
    ''' Same guards and file-name rule as the other exports; the name is handed to Export_GV_CSV_UF.
    ''' </summary>
    Private Sub Export_CSV_CyteRen()
        If cboProcedura.Text = "" Then Exit Sub
        If GControl.DataSource Is Nothing Then Exit Sub

        Dim csvUF As String = ""

        csvUF = cboProcedura.Text.Replace(" ", "_").Trim
        If txt1.Visible Then csvUF = csvUF + "_" + txt1.Text.Replace(" ", "_").Trim
        If txt2.Visible Then csvUF = csvUF + "_" + txt2.Text.Replace(" ", "_").Trim
        If txt3.Visible Then csvUF = csvUF + "_" + txt3.Text.Replace(" ", "_").Trim
        If txt4.Visible Then csvUF = csvUF + "_" + txt4.Text.Replace(" ", "_").Trim
        If txt5.Visible Then csvUF = csvUF + "_" + txt5.Text.Replace(" ", "_").Trim
        If txt6.Visible Then csvUF = csvUF + "_" + txt6.Text.Replace(" ", "_").Trim

        Export_GV_CSV_UF(GView, csvUF, False)
    End Sub

    ''' <summary>
    ''' Calls ProvjeraPrijenosnica on the CloudCommon service for gFirmaGUID and shows the first
    ''' returned table. Columns are made read-only, get checked-list filters, and decimal columns
    ''' get a sum footer.
    ''' </summary>
    Private Sub ProvjeraPrijenosnica()
        Dim DT As New DataTable("DT")
        Dim strMsg As String = ""
        Dim isImaSumm As Boolean = False
        Dim imaTip As String = ""
        '
        Dim x As New LineWin.CloudCommon.CloudCommonClient()
        'pristupni parametri - user & pass        
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        '
        Try
            ' The service fills strMsg. A non-empty value is treated as a server message: the
            ' warning is shown and the grid is left untouched.
            DT = x.ProvjeraPrijenosnica(gFirmaGUID, strMsg).Tables(0)
            x.Close()
            '
            If strMsg <> "" Then
                WarningMessage("sMessage:" + strMsg)
                SetHourGlass(False)
                Exit Sub
            End If
            '
        Catch ex As Exception
            ' Abort rather than Close after a failure, because a faulted WCF channel cannot be
            ' closed gracefully.
            x.Abort()
            WarningMessage("ex:" + strMsg + vbCrLf + ex.Message)
            SetHourGlass(False)
            Exit Sub
        End Try

        ' Clearing the columns and setting DataSource to Nothing first makes the grid build new
        ' columns from DT instead of keeping the previous result's layout.
        GView.Columns.Clear()
        GControl.DataSource = Nothing
        GControl.DataSource = DT
        '
        Me.Text = myTitle & " (" & DT.Rows.Count & ")"
        If Not (DT Is Nothing) AndAlso DT.Rows.Count > 0 Then
            ' Grid columns are matched to DT columns by index. This holds because the grid has
            ' just generated its columns from DT in table order.
            For n As Integer = 0 To GView.Columns.Count - 1
                GView.Columns(n).OptionsColumn.AllowEdit = False
                GView.Columns(n).OptionsColumn.AllowFocus = False
                GView.Columns(n).OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
                '
                imaTip = DT.Columns(n).DataType.ToString
                ' Only Decimal columns get a sum. isImaSumm turns the footer on only when at least
                ' one such column exists.
                If imaTip = "System.Decimal" Then
                    GView.Columns(n).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    GView.Columns(n).SummaryItem.DisplayFormat = "{0:n2}"
                    isImaSumm = True
                Else
                    GView.Columns(n).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.None
                End If
            Next
        End If
        '
        If isImaSumm Then
            GView.OptionsView.ShowFooter = True
        Else
            GView.OptionsView.ShowFooter = False
        End If
        '
        DT.Dispose()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Calls Pauk_Partneri on the CloudRMServisi5 service for gFirmaGUID and binds the first
    ''' returned table as it is, without the column setup that Prikazi does.
    ''' </summary>
    Private Sub TestProc()
        Dim ret As New DataSet("DS")
        Dim isSuccess As Boolean = False

        Dim x As New LineWin.CloudRMServisi5.CloudRMServisi5Client
        'do user&password        
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        '
        Try
            ret = x.Pauk_Partneri(gFirmaGUID)
            x.Close()
            ' isSuccess is set only after Close, so the Finally block aborts the channel whenever
            ' the call or Close threw.
            isSuccess = True
        Catch ex As Exception
            WarningMessage("ex:" + ex.Message)
            SetHourGlass(False)
            Exit Sub
        Finally
            If Not isSuccess Then
                x.Abort()
            End If
        End Try
        GView.Columns.Clear()
        GControl.DataSource = ret.Tables(0)
    End Sub

    ''' <summary>
    ''' Same as TestProc, but calls Pauk_Artikli and passes 1 and the current time along with
    ''' gFirmaGUID.
    ''' </summary>
    Private Sub TestProc2()
        Dim ret As New DataSet("DS")
        Dim isSuccess As Boolean = False

        Dim x As New LineWin.CloudRMServisi5.CloudRMServisi5Client
        'do user&password        
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        '
        Try
            ret = x.Pauk_Artikli(gFirmaGUID, 1, Now)
            x.Close()
            isSuccess = True
        Catch ex As Exception
            WarningMessage("ex:" + ex.Message)
            SetHourGlass(False)
            Exit Sub
        Finally
            If Not isSuccess Then
                x.Abort()
            End If
        End Try
        GView.Columns.Clear()
        GControl.DataSource = ret.Tables(0)
    End Sub

    ''' <summary>
    ''' Fills cboAce with three fixed entries keyed 0 to 2 and preselects key 1. This runs while
    ''' myLoading is still True.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim DT As New DataTable
        DT.Columns.Add("DM", GetType(String))
        DT.Columns.Add("VM", GetType(Int16))

        Dim DR As DataRow = DT.NewRow
        DR.Item("VM") = CShort(0)
        DR.Item("DM") = "ACE 14"
        DT.Rows.Add(DR)
        DR = DT.NewRow
        DR.Item("VM") = CShort(1)
        DR.Item("DM") = "ACE 12"
        DT.Rows.Add(DR)
        DR = DT.NewRow
        DR.Item("VM") = CShort(2)
        DR.Item("DM") = "Jet 4"
        DT.Rows.Add(DR)

        cboAce.Properties.DataSource = DT
        cboAce.Properties.ValueMember = "VM"
        cboAce.Properties.DisplayMember = "DM"

        Dim renameColumn1 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboAce.Properties.Columns.Add(renameColumn1)

        cboAce.EditValue = CShort(1)
    End Sub

#Region " Plebiscit "

    ''' <summary>
    ''' Reads the StartUp, Size and Location settings stored under "UserID|FormName|Setting". A
    ''' missing or unconvertible value throws and ends the method, so that value and any read after
    ''' it keep the designer's defaults.
    ''' </summary>
    Private Sub LoadUserSettings()
        Try
            Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1, System.Windows.Forms.FormStartPosition)
            Me.ClientSize = New System.Drawing.Size(CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2, Integer))
            Me.Location = New System.Drawing.Point(CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2, Integer))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores Size and Location under the keys LoadUserSettings reads. StartUp is saved as 0, which
    ''' is FormStartPosition.Manual, so the saved Location is applied on the next open.
    ''' </summary>
    Private Sub SaveUserSettings()
        Dim oUS As classUserSettings

        oUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With oUS
            .SettingName = "Size"
            .Value1 = CStr(Me.ClientSize.Width)
            .Value2 = CStr(Me.ClientSize.Height)
        End With
        GetUser.UserSettings.Save(oUS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        oUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With oUS
            .SettingName = "Location"
            .Value1 = CStr(Me.Location.X)
            .Value2 = CStr(Me.Location.Y)
        End With
        GetUser.UserSettings.Save(oUS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        oUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With oUS
            .SettingName = "StartUp"
            .Value1 = CStr(0)
            .Value2 = CStr(0)
        End With
        GetUser.UserSettings.Save(oUS, GetUser.UserID + "|" + Me.Name.ToString + "|" + "StartUp")
    End Sub

    ''' <summary>
    ''' Deletes the file at putDoXML and closes the form, but only if the file exists; otherwise
    ''' this option does nothing.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Fetches, in one service call, the procedure list and the parameter rows. Table 0 supplies
    ''' the lookup, with NAME as the value and FNAME as the display text; table 1 holds the
    ''' parameter rows that are later filtered by sp_name.
    ''' </summary>
    Private Sub PopulateCBOProcedure()
        Dim ret As New DataSet
        Dim strMsg As String = ""
        '
        Dim isSuccess As Boolean = False
        Dim x As New LineWin.CloudCommon.CloudCommonClient()
        'pristupni parametri - user & pass        
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        '
        Try
            ret = x.SQLExport_Procedure(gFirmaGUID, strMsg)
            x.Close()
            isSuccess = True
            ' A non-empty strMsg stops the method after the warning, which leaves the lookup and
            ' DTParams unset.
            If strMsg <> "" Then
                WarningMessage(strMsg)
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        Finally
            If Not isSuccess Then
                x.Abort()
            End If
        End Try
        '

        DTParams = New DataTable
        ' Both tables are copied so they survive the Dispose of ret below.
        DTParams = ret.Tables(1).Copy

        cboProcedura.Properties.DataSource = ret.Tables(0).Copy
        cboProcedura.Properties.ValueMember = "NAME"
        cboProcedura.Properties.DisplayMember = "FNAME"

        Dim renameColumn1 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("FNAME", "FNAME", 100)
        cboProcedura.Properties.Columns.Add(renameColumn1)
        '
        ret.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the parameter inputs for the chosen procedure. HideAll clears the grid and all six
    ''' boxes, then one label and box is shown for each matching DTParams row, in the view's row
    ''' order.
    ''' </summary>
    Private Sub cboProcedura_EditValueChanged(sender As Object, e As EventArgs) Handles cboProcedura.EditValueChanged
        If myLoading Then Exit Sub

        Call HideAll()

        Dim ddv As New DataView(DTParams)
        ' EditValue is the NAME value member, matched against the sp_name column of the parameter
        ' rows.
        ddv.RowFilter = ("sp_name='" & cboProcedura.EditValue & "'")

        For i As Integer = 0 To ddv.Count - 1
            ' Only the first six parameters get an input. Further rows are ignored here, and
            ' Prikazi also fills only six.
            Select Case i + 1
                Case Is = 1
                    ' Substring(1) drops the first character of p_name to form the caption.
                    lbl1.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl1.Visible = True
                    txt1.Visible = True
                    ' The ToolTip holds p_type. LostFocus_Provjera and ReFormatDatumaAkoTreba read
                    ' it back to decide how to check and format the value.
                    txt1.ToolTip = ddv.Item(i)("p_type").ToString
                Case Is = 2
                    lbl2.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl2.Visible = True
                    txt2.Visible = True
                    txt2.ToolTip = ddv.Item(i)("p_type").ToString
                Case Is = 3
                    lbl3.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl3.Visible = True
                    txt3.Visible = True
                    txt3.ToolTip = ddv.Item(i)("p_type").ToString
                Case Is = 4
                    lbl4.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl4.Visible = True
                    txt4.Visible = True
                    txt4.ToolTip = ddv.Item(i)("p_type").ToString
                Case Is = 5
                    lbl5.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl5.Visible = True
                    txt5.Visible = True
                    txt5.ToolTip = ddv.Item(i)("p_type").ToString
                Case Is = 6
                    lbl6.Text = ddv.Item(i)("p_name").ToString.Substring(1) + ":"
                    lbl6.Visible = True
                    txt6.Visible = True
                    txt6.ToolTip = ddv.Item(i)("p_type").ToString
            End Select
        Next i
        '
        ddv.Dispose()

        txt1.Focus()
        txt1.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs the chosen procedure through CloudRMServisi3 and either shows the result or downloads
    ''' it. Parameter values travel as a one-table DataSet built from the procedure's DTParams rows
    ''' with p_value filled in.
    ''' </summary>
    Private Sub Prikazi()
        Dim vProcName As String = ""
        Dim DT As New DataTable("DT")
        Dim DS As New DataSet("DS")
        Dim i As Integer
        Dim imaTip As String = ""
        Dim isImaSumm As Boolean = False
        Dim cStart As Date = Now
        '
        vProcName = NullToPrazno(cboProcedura.EditValue)
        ' With no procedure chosen, nothing happens and the hourglass is never shown.
        If vProcName = "" Then Exit Sub
        SetHourGlass(True)
        '
        Dim ddv As New DataView(DTParams)
        ddv.RowFilter = ("sp_name='" & cboProcedura.EditValue & "'")
        ' ToTable returns a copy, so p_value is set on this copy only and DTParams stays clean for
        ' the next run.
        DT = ddv.ToTable
        ddv.Dispose()

        ' Row i takes the value of box i+1. This relies on the same filter returning the rows in
        ' the same order as when cboProcedura_EditValueChanged laid out the boxes.
        For i = 0 To DT.Rows.Count - 1
            Select Case i + 1
                Case Is = 1
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt1.Text, txt1.ToolTip)
                Case Is = 2
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt2.Text, txt2.ToolTip)
                Case Is = 3
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt3.Text, txt3.ToolTip)
                Case Is = 4
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt4.Text, txt4.ToolTip)
                Case Is = 5
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt5.Text, txt5.ToolTip)
                Case Is = 6
                    DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(txt6.Text, txt6.ToolTip)
            End Select
        Next i
        DT.AcceptChanges()
        '
        DS.Tables.Add(DT)
        '
        Dim DTRet As New DataTable("DTRet")

        Dim x As New LineWin.CloudRMServisi3.CloudRMServisi3Client
        'pristupni parametri - user & pass        
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim strGreske As String = ""
        Dim isSuccess As Boolean = False
        Dim tRet As Byte()
        Dim vIsZip As Boolean = False
        '
        Try
            ' The call fills vIsZip and strGreske; vIsZip tells whether tRet is a zip or plain
            ' DataSet XML.
            tRet = x.SQLExport_Procedura_Byte(gFirmaGUID, vProcName, DS, vIsZip, strGreske)
            x.Close()
            ' With ceDD checked and no error, the raw bytes are offered for saving without being
            ' parsed, and nothing is bound to the grid; the caption shows only the elapsed
            ' seconds.
            If ceDD.Checked = True AndAlso strGreske = "" Then 'Downnload
                Me.Text = myTitle + " (" + CStr(DateDiff(DateInterval.Second, cStart, Now)) + " sec.)"
                SetHourGlass(False)
                Save_Data(tRet, vIsZip)
                Exit Sub
            End If
            isSuccess = True
            '
            If strGreske <> "" Then
                WarningMessage("sMessage:" + strGreske)
                SetHourGlass(False)
                Exit Sub
            End If
            '
            If tRet IsNot Nothing Then
                Dim OutputStreamByte As New System.IO.MemoryStream(tRet)
                If vIsZip = True Then
                    ' Zipped replies go through UnZip_MS_HDD and plain ones are read as DataSet
                    ' XML; either way only the first table is kept.
                    DTRet = UnZip_MS_HDD(OutputStreamByte).Tables(0)
                Else
                    Dim dsRet As New DataSet("DSRet")
                    dsRet.ReadXml(OutputStreamByte)
                    DTRet = dsRet.Tables(0).Copy
                    dsRet.Dispose()
                End If
                OutputStreamByte.Dispose()
            End If
            '
        Catch ex As Exception
            WarningMessage("ex:" + strGreske + vbCrLf + ex.Message)
            SetHourGlass(False)
            Exit Sub
        Finally
            If Not isSuccess Then
                x.Abort()
            End If
        End Try

        ' Three procedures need extra computed columns. DTRet is passed ByRef because
        ' us_Sifra_Skladiste_Rok replaces it with a sorted table.
        If cboProcedura.EditValue = "us_Realizacija_po_Proizvodjacu" Then
            Me.Text = " Procesiranje..."
            us_Realizacija_po_Proizvodjacu(DTRet)
            Me.Text = myTitle
        ElseIf cboProcedura.EditValue = "us_Koeficijent_Obrta" OrElse cboProcedura.EditValue = "us_Koeficijent_Obrta_G" Then
            Me.Text = " Procesiranje..."
            us_KoeficijentObrta(DTRet)
            Me.Text = myTitle
        ElseIf cboProcedura.EditValue = "us_Sifra_Skladiste_Rok" Then
            Me.Text = " Procesiranje..."
            us_Sifra_Skladiste_Rok(DTRet)
            Me.Text = myTitle
        End If
        '
        GView.Columns.Clear()
        ' Group summaries from the previous result are cleared, since each run adds one per
        ' decimal column.
        GView.GroupSummary.Clear()
        GControl.DataSource = Nothing
        GControl.DataSource = DTRet
        '
        If Not (DTRet Is Nothing) AndAlso DTRet.Rows.Count > 0 Then
            For n As Integer = 0 To GView.Columns.Count - 1
                GView.Columns(n).OptionsColumn.AllowEdit = False
                GView.Columns(n).OptionsColumn.AllowFocus = False
                GView.Columns(n).OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
                imaTip = DTRet.Columns(n).DataType.ToString
                If imaTip = "System.Decimal" Then
                    GView.Columns(n).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    GView.Columns(n).SummaryItem.DisplayFormat = "{0:n2}"
                    isImaSumm = True
                    '
                    Dim totalSummaryItem As DevExpress.XtraGrid.GridGroupSummaryItem = New DevExpress.XtraGrid.GridGroupSummaryItem
                    totalSummaryItem.FieldName = GView.Columns(n).FieldName
                    totalSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    totalSummaryItem.DisplayFormat = "{0:n2}"
                    totalSummaryItem.ShowInGroupColumnFooter = GView.Columns(GView.Columns(n).FieldName)
                    GView.GroupSummary.Add(totalSummaryItem)
                    '
                Else
                    GView.Columns(n).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.None
                End If
            Next
        End If
        '
        If isImaSumm Then
            GView.OptionsView.ShowFooter = True
        Else
            GView.OptionsView.ShowFooter = False
        End If
        '
        DTRet.Dispose()
        DS.Dispose()
        SetHourGlass(False)
        ' The caption reports the row count and the whole seconds since the method started; for
        ' example, 250 rows in 3 seconds gives "(250 rec.  3 sec.)".
        Me.Text = myTitle + " (" + CStr(DTRet.Rows.Count) + " rec.  " + CStr(DateDiff(DateInterval.Second, cStart, Now)) + " sec.)"
    End Sub

    ''' <summary>
    ''' Saves the downloaded bytes exactly as received. The dialog's extension and filter follow
    ''' isZip, and the suggested name comes from ImeIzvoza.
    ''' </summary>
    Private Sub Save_Data(data() As Byte, isZip As Boolean)
        If cboProcedura.Text = "" Then Exit Sub

        Dim FName As String = ImeIzvoza()

        Dim saveDialog As New System.Windows.Forms.SaveFileDialog
        If Not isZip Then
            saveDialog.Title = "Save XML File"
            saveDialog.DefaultExt = "xml"
            saveDialog.Filter = "XML Files (*.xml)|*.xml"
        Else
            saveDialog.Title = "Save ZIP File"
            saveDialog.DefaultExt = "zip"
            saveDialog.Filter = "ZIP Files (*.zip)|*.zip"
        End If
        saveDialog.FilterIndex = 0
        saveDialog.AddExtension = True
        saveDialog.OverwritePrompt = True
        saveDialog.FileName = FName

        If saveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(saveDialog.FileName, data)
        End If
    End Sub

    ''' <summary>
    ''' Turns a date-typed parameter into yyyy-MM-dd text; any other type, or text that IsDate
    ''' cannot read, passes through unchanged. For example, with Tip "date" and text that parses to
    ''' day 5 of month 3, the result ends in "-03-05"; with Tip "int" the text is returned as typed.
    ''' </summary>
    Private Function ReFormatDatumaAkoTreba(Ulaz As String, Tip As String) As String
        Dim Ret As String = ""
        Dim varD As Date

        Ulaz = NullToPrazno(Ulaz)
        Tip = NullToPrazno(Tip)

        ' The comparison ignores case, so "date", "Date" and "DATE" all match.
        If Tip <> "" AndAlso Tip.ToUpper = "DATE" Then
            If Not IsDate(Ulaz) Then
                Ret = Ulaz
            Else
                varD = CDate(Ulaz)
                ' The result is built from its parts rather than with a format string, so it does
                ' not depend on the current culture's date pattern.
                Ret = Year(varD).ToString + "-" + Month(varD).ToString.PadLeft(2, "0"c) + "-" + DateAndTime.Day(varD).ToString.PadLeft(2, "0"c)
            End If
        Else
            Ret = Ulaz
        End If
        Return Ret
    End Function

#Region "Procesiranje"

    ''' <summary>
    ''' Splits the text column POPUST_POS into up to four rates and spreads the amount POPUST_KM
    ''' over them, filling new POPn_POS and POPn_KM columns. Row values are Object, so the
    ''' arithmetic below is late-bound.
    ''' </summary>
    Private Sub us_Realizacija_po_Proizvodjacu(ByRef DTRet As DataTable)
        Dim indRow As Integer = 0
        Dim Ra() As String
        Dim vStrPopusti As String = ""
        Dim R_0_1 As Decimal = 0D
        Dim R_0_2 As Decimal = 0D
        Dim R_0_3 As Decimal = 0D
        Dim R_0_4 As Decimal = 0D

        DTRet.Columns.Add("POP1_POS", GetType(Decimal))
        DTRet.Columns.Add("POP1_KM", GetType(Decimal))
        DTRet.Columns.Add("POP2_POS", GetType(Decimal))
        DTRet.Columns.Add("POP2_KM", GetType(Decimal))
        DTRet.Columns.Add("POP3_POS", GetType(Decimal))
        DTRet.Columns.Add("POP3_KM", GetType(Decimal))
        DTRet.Columns.Add("POP4_POS", GetType(Decimal))
        DTRet.Columns.Add("POP4_KM", GetType(Decimal))

        ' Every new column starts at zero, so rows whose discount text is empty or unreadable show
        ' 0 instead of DBNull.
        For indRow = 0 To DTRet.Rows.Count - 1
            DTRet.Rows(indRow)("POP1_POS") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP1_KM") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP2_POS") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP2_KM") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP3_POS") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP3_KM") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP4_POS") = FMDec(0D, 2)
            DTRet.Rows(indRow)("POP4_KM") = FMDec(0D, 2)
        Next

        For indRow = 0 To DTRet.Rows.Count - 1
            Try
                vStrPopusti = NullToPrazno(DTRet.Rows(indRow)("POPUST_POS"))
                If vStrPopusti <> "" Then
                    ' Parts are separated by "+"; for example, "10+5+0+0" gives 0.1, 0.05, 0 and 0
                    ' after dividing by 100. If there are fewer than four parts, indexing the
                    ' missing one throws, and the Catch keeps zeros for it and any later part. A
                    ' part that is not a number has the same effect.
                    Ra = vStrPopusti.Split("+"c)
                    If Ra.Length > 0 Then
                        DTRet.Rows(indRow)("POP1_POS") = FMDec(CDec(Ra(0)) / 100, 2)
                        DTRet.Rows(indRow)("POP2_POS") = FMDec(CDec(Ra(1)) / 100, 2)
                        DTRet.Rows(indRow)("POP3_POS") = FMDec(CDec(Ra(2)) / 100, 2)
                        DTRet.Rows(indRow)("POP4_POS") = FMDec(CDec(Ra(3)) / 100, 2)
                    End If
                End If
            Catch
            End Try
        Next

        For indRow = 0 To DTRet.Rows.Count - 1
            ' The first two rates take a share of POPUST_KM in proportion to their rate over
            ' POPUST_POS_UKUPNO. This expects POPUST_POS_UKUPNO to be non-zero whenever POP1_POS
            ' or POP2_POS is.
            If DTRet.Rows(indRow)("POP1_POS") <> 0D Then
                DTRet.Rows(indRow)("POP1_KM") = FMDec((DTRet.Rows(indRow)("POP1_POS") / DTRet.Rows(indRow)("POPUST_POS_UKUPNO")) * DTRet.Rows(indRow)("POPUST_KM"), 2)
            End If
            If DTRet.Rows(indRow)("POP2_POS") <> 0D Then
                DTRet.Rows(indRow)("POP2_KM") = FMDec((DTRet.Rows(indRow)("POP2_POS") / DTRet.Rows(indRow)("POPUST_POS_UKUPNO")) * DTRet.Rows(indRow)("POPUST_KM"), 2)
            End If
            '
            R_0_4 = FMDec(DTRet.Rows(indRow)("POPUST_KM") - DTRet.Rows(indRow)("POP1_KM") - DTRet.Rows(indRow)("POP2_KM"), 2)
            R_0_2 = DTRet.Rows(indRow)("POP3_POS") / 100
            R_0_3 = DTRet.Rows(indRow)("POP4_POS") / 100
            '
            R_0_1 = (1 - R_0_2) * R_0_3 + R_0_2
            If R_0_1 <> 0 Then
                DTRet.Rows(indRow)("POP3_KM") = FMDec((R_0_2 * R_0_4) / R_0_1, 2)
            End If
            If DTRet.Rows(indRow)("POP4_POS") <> 0D Then
                DTRet.Rows(indRow)("POP4_KM") = FMDec(DTRet.Rows(indRow)("POPUST_KM") - DTRet.Rows(indRow)("POP1_KM") - DTRet.Rows(indRow)("POP2_KM") - DTRet.Rows(indRow)("POP3_KM"), 2)
            End If
        Next
        DTRet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Adds KO, which is TROSAK_PRODAJE divided by the average of ZALIHE_POC and ZALIHE_KRAJ, and
    ''' DG, which is DANI divided by KO. For example, 1200 with stocks 100 and 300 gives an average
    ''' of 200 and a KO of 6; with DANI 360, DG is 60. A zero average or a zero KO leaves that
    ''' column at 0.
    ''' </summary>
    Private Sub us_KoeficijentObrta(ByRef DTRet As DataTable)
        '
        DTRet.Columns.Add("KO", GetType(Decimal))
        DTRet.Columns.Add("DG", GetType(Decimal))
        '
        For indRow As Integer = 0 To DTRet.Rows.Count - 1
            DTRet.Rows(indRow)("KO") = FMDec(0D, 2)
            DTRet.Rows(indRow)("DG") = FMDec(0D, 2)
        Next
        '
        For indRow As Integer = 0 To DTRet.Rows.Count - 1
            If (DTRet.Rows(indRow)("ZALIHE_POC") + DTRet.Rows(indRow)("ZALIHE_KRAJ")) / 2 <> 0D Then
                DTRet.Rows(indRow)("KO") = FMDec(DTRet.Rows(indRow)("TROSAK_PRODAJE") / ((DTRet.Rows(indRow)("ZALIHE_POC") + DTRet.Rows(indRow)("ZALIHE_KRAJ")) / 2), 2)
            End If
            '
            If DTRet.Rows(indRow)("KO") <> 0D Then
                DTRet.Rows(indRow)("DG") = FMDec(DTRet.Rows(indRow)("DANI") / DTRet.Rows(indRow)("KO"), 2)
            End If

        Next
        DTRet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Converts the ROK text from day.month.year order into yyyy-mm-dd in US_ROK, copies that into
    ''' the DateTime column ROK2, and returns a new table sorted by ROK2. For example, parts "5",
    ''' "3" and a year become year-03-05.
    ''' </summary>
    Private Sub us_Sifra_Skladiste_Rok(ByRef DTRet As DataTable)
        Dim indRow As Integer
        Dim strTemp As String = ""
        '
        DTRet.Columns.Add("US_ROK", GetType(String))
        DTRet.Columns.Add("ROK2", GetType(DateTime))
        '
        For indRow = 0 To DTRet.Rows.Count - 1
            Try
                strTemp = ""
                ' Text with fewer than three dot-separated parts throws on strStr(2) and is marked
                ' "####".
                Dim strStr() As String = DTRet.Rows(indRow)("ROK").ToString.Split("."c)
                strTemp = strStr(2).ToString + "-" + strStr(1).ToString.PadLeft(2, "0"c) + "-" + strStr(0).ToString.PadLeft(2, "0"c)
                DTRet.Rows(indRow)("US_ROK") = strTemp
            Catch
                DTRet.Rows(indRow)("US_ROK") = "####"
            End Try
            Try
                ' Assigning the string lets the DataTable convert it to DateTime. A "####" or
                ' otherwise unreadable value throws, the error is ignored, and ROK2 stays DBNull.
                DTRet.Rows(indRow)("ROK2") = DTRet.Rows(indRow)("US_ROK")
            Catch
            End Try
        Next
        DTRet.AcceptChanges()
        '
        Dim ddv As New DataView(DTRet)
        ddv.Sort = "ROK2"
        '
        DTRet.Dispose()
        ' ToTable builds the sorted copy; because DTRet is ByRef, the caller in Prikazi receives
        ' this new table.
        DTRet = ddv.ToTable
        ddv.Dispose()
        DTRet.AcceptChanges()
    End Sub

#End Region

    ''' <summary>
    ''' Clears the grid and resets all six parameter inputs, including the ToolTip type, so a newly
    ''' chosen procedure starts from hidden, empty boxes.
    ''' </summary>
    Private Sub HideAll()
        Me.GControl.DataSource = Nothing
        '
        Me.lbl1.Visible = False
        Me.txt1.Visible = False
        Me.txt1.Text = ""
        Me.txt1.ToolTip = ""
        '
        Me.lbl2.Visible = False
        Me.txt2.Visible = False
        Me.txt2.Text = ""
        Me.txt2.ToolTip = ""
        '
        Me.lbl3.Visible = False
        Me.txt3.Visible = False
        Me.txt3.Text = ""
        Me.txt3.ToolTip = ""
        '
        Me.lbl4.Visible = False
        Me.txt4.Visible = False
        Me.txt4.Text = ""
        Me.txt4.ToolTip = ""
        '
        Me.lbl5.Visible = False
        Me.txt5.Visible = False
        Me.txt5.Text = ""
        Me.txt5.ToolTip = ""
        '
        Me.lbl6.Visible = False
        Me.txt6.Visible = False
        Me.txt6.Text = ""
        Me.txt6.ToolTip = ""
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        Call Prikazi()
    End Sub

    ''' <summary>
    ''' Hands the grid's current data and the ImeIzvoza name to the Excel export form. Without a
    ''' procedure or bound data it does nothing.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        If cboProcedura.Text = "" Then Exit Sub
        If GControl.DataSource Is Nothing Then Exit Sub

        Dim FName As String = ImeIzvoza()

        Dim f As New ExportToExcelForm
        f.myPosiljac = "SQLForm"
        f.inDT = GControl.DataSource
        f.myFileName = FName
        f.Show()
    End Sub

    Private Sub btnExportCSV_Click(sender As Object, e As EventArgs) Handles btnExportCSV.Click
        If cboProcedura.Text = "" Then Exit Sub
        If GControl.DataSource Is Nothing Then Exit Sub

        ' Passes only the view and the name, unlike menu options 12 and 13, which also pass a
        ' separator and a flag.
        Export_GV_CSV(GView, ImeIzvoza())
    End Sub

    ''' <summary>The exports' file name: the procedure's name, then each shown parameter's value, spaces as underscores.</summary>
    Private Function ImeIzvoza() As String
        Dim FName As String = ""

        FName = cboProcedura.Text.Replace(" ", "_").Trim
        If txt1.Visible Then FName = FName + "_" + txt1.Text.Replace(" ", "_").Trim
        If txt2.Visible Then FName = FName + "_" + txt2.Text.Replace(" ", "_").Trim
        If txt3.Visible Then FName = FName + "_" + txt3.Text.Replace(" ", "_").Trim
        If txt4.Visible Then FName = FName + "_" + txt4.Text.Replace(" ", "_").Trim
        If txt5.Visible Then FName = FName + "_" + txt5.Text.Replace(" ", "_").Trim
        If txt6.Visible Then FName = FName + "_" + txt6.Text.Replace(" ", "_").Trim
        Return FName
    End Function

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If cboProcedura.Text = "" Then Exit Sub

        Dim myPart1 As String = "lorneTra EDI - " + GetFirma().FirmaIme
        Dim myPart2 As String = cboProcedura.Text
        Dim myPart3 As String = ""
        Dim myPart4 As String = My.Application.Info.Copyright
        Dim myPart5 As String = "[Page # of Pages #]"

        Dim MySign As String = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". "

        ' For example, visible values "1", "2" and "X" give "1-2-X". Boxes are shown from txt1
        ' upward, so the text does not start with "-" when parameters exist.
        If txt1.Visible Then myPart3 = txt1.Text
        If txt2.Visible Then myPart3 = myPart3 + "-" + txt2.Text
        If txt3.Visible Then myPart3 = myPart3 + "-" + txt3.Text
        If txt4.Visible Then myPart3 = myPart3 + "-" + txt4.Text
        If txt5.Visible Then myPart3 = myPart3 + "-" + txt5.Text
        If txt6.Visible Then myPart3 = myPart3 + "-" + txt6.Text

        If GetFirma().DatumNaDokumentima Then
            MySign = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". " + CStr(Now)
        Else
            MySign = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". "
        End If
        Dim myPageHeaderFooterBase As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Existing content is cleared first so that repeated prints don't pile up header and
        ' footer entries.
        myPageHeaderFooterBase.Header.Content.Clear()
        myPageHeaderFooterBase.Footer.Content.Clear()
        myPageHeaderFooterBase.Header.Content.AddRange(New String() {myPart1, myPart2, myPart3})
        myPageHeaderFooterBase.Footer.Content.AddRange(New String() {myPart4, myPart5, MySign})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub btnSelectAllCopy_Click(sender As Object, e As EventArgs) Handles btnSelectAllCopy.Click
        Call SelectAllCopy()
    End Sub

    Private Sub txt1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress
        ' Enter moves to the next visible parameter box with its text selected, or to the run
        ' button after the last one; the other KeyPress handlers follow the same pattern.
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            If txt2.Visible Then
                txt2.Focus()
                txt2.SelectAll()
            Else
                btnPrikazi.Focus()
            End If
            Exit Sub
        ElseIf Asc(e.KeyChar) >= Keys.D0 AndAlso Asc(e.KeyChar) <= Keys.D9 Then
        End If
    End Sub

    Private Sub txt2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            If txt3.Visible Then
                txt3.Focus()
                txt3.SelectAll()
            Else
                btnPrikazi.Focus()
            End If
        End If
    End Sub

    Private Sub txt3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            If txt4.Visible Then
                txt4.Focus()
                txt4.SelectAll()
            Else
                btnPrikazi.Focus()
            End If
        End If
    End Sub

    Private Sub txt3_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt3.KeyUp
        Select Case e.KeyCode
            Case Keys.PageUp
                ' PageUp in the third box opens ArtikliKategorijeForm when its caption contains
                ' "GRUPA"; the picker reports back through GrupeCallBack.
                If lbl3.Text.Contains("GRUPA") Then
                    Dim vFrasm As New ArtikliKategorijeForm
                    vFrasm._SetGrupaCallBack = New SetGrupeArtikalaDelegat(AddressOf GrupeCallBack)
                    ' The picker shares this form's MDI parent, which is Nothing after the Detach
                    ' option.
                    vFrasm.MdiParent = Me.MdiParent
                    vFrasm.Show()
                End If
        End Select

    End Sub

    Private Sub txt4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            If txt5.Visible Then
                txt5.Focus()
                txt5.SelectAll()
            Else
                btnPrikazi.Focus()
            End If
        End If
    End Sub

    Private Sub txt5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt5.KeyPress
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            If txt6.Visible Then
                txt6.Focus()
                txt6.SelectAll()
            Else
                btnPrikazi.Focus()
            End If
        End If
    End Sub

    Private Sub txt6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt6.KeyPress
        If Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Enter Then
            btnPrikazi.Focus()
        End If

    End Sub

    Private Sub GrupeCallBack(ByVal Sifra As String, Naziv As String)
        ' Only the code goes into txt3; Naziv is not used.
        txt3.Text = Sifra
    End Sub

    Private Sub txt1_LostFocus(sender As Object, e As EventArgs) Handles txt1.LostFocus
        ' All six boxes share LostFocus_Provjera, which decides what to do from the type kept in
        ' the ToolTip.
        Call LostFocus_Provjera(sender)
    End Sub

    Private Sub txt2_LostFocus(sender As Object, e As EventArgs) Handles txt2.LostFocus
        Call LostFocus_Provjera(sender)
    End Sub

    Private Sub txt3_LostFocus(sender As Object, e As EventArgs) Handles txt3.LostFocus
        Call LostFocus_Provjera(sender)
    End Sub

    Private Sub txt4_LostFocus(sender As Object, e As EventArgs) Handles txt4.LostFocus
        Call LostFocus_Provjera(sender)
    End Sub

    Private Sub txt5_LostFocus(sender As Object, e As EventArgs) Handles txt5.LostFocus
        Call LostFocus_Provjera(sender)
    End Sub

    Private Sub txt6_LostFocus(sender As Object, e As EventArgs) Handles txt6.LostFocus
        Call LostFocus_Provjera(sender)
    End Sub

    ''' <summary>
    ''' Checks a parameter box by the p_type in its ToolTip. Date values are centred and rewritten
    ''' in the short date format, or cleared if they cannot be read. Int values are right-aligned
    ''' and cleared if they are not numeric. Any other type is left-aligned and left as typed. For
    ''' date and int, empty text is kept.
    ''' </summary>
    Private Sub LostFocus_Provjera(sender As Object)
        Dim txtText As DevExpress.XtraEditors.TextEdit = sender
        Select Case txtText.ToolTip.ToLower
            Case Is = "date"
                txtText.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                If txtText.Text = "" Then
                    'Idi na dole
                ElseIf IsDate(txtText.Text) Then
                    ' The short date text stays readable by IsDate in ReFormatDatumaAkoTreba,
                    ' which then turns it into the yyyy-MM-dd value sent to the server.
                    txtText.Text = FormatDateTime(CDate(txtText.Text), DateFormat.ShortDate)
                Else
                    txtText.Text = ""
                End If
            Case Is = "int"
                txtText.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                If txtText.Text = "" Then
                    'Idi na dole
                ElseIf IsNumeric(txtText.Text) Then
                    'Idi na dole
                Else
                    txtText.Text = ""
                End If
            Case Else
                txtText.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        End Select
        '
    End Sub

    ''' <summary>
    ''' The checkbox switches Prikazi between showing the result and saving the raw reply, and the
    ''' button caption shows which of the two it will do.
    ''' </summary>
    Private Sub ceDD_CheckedChanged(sender As Object, e As EventArgs) Handles ceDD.CheckedChanged
        If ceDD.Checked = False Then
            btnPrikazi.Text = LR(1189, 1)
        Else
            btnPrikazi.Text = "Downnload"
        End If
    End Sub
End Class
