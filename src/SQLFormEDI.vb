' Lets the user pick an EDI export procedure and run it through the CloudCommon web service. Load
' fetches the procedure list for the lookup and caches every procedure's parameter rows in
' DTParams. The show button then sends the chosen procedure name, with only its own parameter
' rows, back to the service. Each service call uses a new client, which is closed on success and
' aborted otherwise.
Imports DevExpress.XtraEditors.Controls

Public Class SQLFormEDI

    Private myLoading As Boolean = True
    Private DTParams As DataTable
    Private myTitle As String = "SQL System"
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SQLFormEDI.xml"

    Private Sub SQLFormEDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        Call Resursi()
        Call PopulateCBOProcedure()
        myLoading = False
    End Sub

    Private Sub Resursi()

        Me.Text = myTitle

        btnPrikazi.Text = LR(580, 1)
        btnIzlaz.Text = LR(56, 1)

    End Sub

    Private Sub PopulateCBOProcedure()

        Dim ds As New DataSet
        Dim myErr As String = ""
        Dim myCloseFlag As Boolean = False
        Dim cSQL As New CloudCommon.CloudCommonClient
        cSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
        cSQL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Try
            ' Table 0 must carry NAME and FNAME columns for the lookup, and table 1 the parameter
            ' rows keyed by sp_name; a non-empty myErr after the call counts as failure.
            ds = cSQL.SQLExportEDI_Procedure(gFirmaGUID, myErr)
            cSQL.Close()
            myCloseFlag = True

            If myErr <> "" Then
                WarningMessage(myErr)
                ' On this early return DTParams stays Nothing and the lookup stays empty.
                Return
            End If
        Catch ex As Exception
            WarningMessage(ex.Message)
            Return
        Finally
            ' myCloseFlag is set only after Close succeeds, so any exception before that aborts
            ' the channel instead of leaving it open.
            If myCloseFlag = False Then
                cSQL.Abort()
            End If
        End Try

        DTParams = New DataTable
        ' Copies detach the tables from ds, so disposing ds below does not affect the form's data.
        DTParams = ds.Tables(1).Copy
        Me.cboProcedura.Properties.DataSource = ds.Tables(0).Copy
        ' ValueMember makes EditValue the procedure name, which Nastavi uses both as the filter
        ' key and as the service argument.
        Me.cboProcedura.Properties.ValueMember = "NAME"
        Me.cboProcedura.Properties.DisplayMember = "FNAME"
        Dim myColumn = New LookUpColumnInfo("FNAME", "FNAME", 100)
        Me.cboProcedura.Properties.Columns.Add(myColumn)

        ds.Dispose()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        Call Nastavi()
    End Sub

    Private Sub Nastavi()

        Dim mLN As String = ""
        Dim DTX As New DataTable("DT")
        Dim myDS As New DataSet("DS")
        Dim time_start As DateTime = Now

        mLN = Me.cboProcedura.EditValue

        ' A Nothing EditValue also compares equal to "" in VB, so having no selection exits before
        ' the hourglass is set.
        If mLN = "" Then Exit Sub

        Call SetHourGlass(True)

        Dim dv As DataView

        dv = New DataView(DTParams)
        ' For example, selecting procedure X keeps only the rows whose sp_name is 'X'.
        dv.RowFilter = "sp_name='" & Me.cboProcedura.EditValue & "'"
        DTX = dv.ToTable

        dv.Dispose()

        Call ImaLicencuQuararix()
        myDS.Tables.Add(DTX)

        Dim myErr As String = ""
        Dim myCloseFlag As Boolean = False
        Dim cSQL As New CloudCommon.CloudCommonClient
        cSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
        cSQL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Try
            myErr = cSQL.SQLExportEDI_Procedura(gFirmaGUID, mLN, myDS)
            cSQL.Close()
            myCloseFlag = True
            If myErr <> "" Then
                WarningMessage(myErr)
                ' The Finally block does not reset the cursor, so each early return does it
                ' itself.
                Call SetHourGlass(False)
                Return
            End If

            MsgBox("OK")
        Catch ex As Exception
            Call WarningMessage("ex:" & ex.Message)
            Call SetHourGlass(False)
            Return
        Finally
            If myCloseFlag = False Then
                cSQL.Abort()
            End If
        End Try

        ' Shows the elapsed time as a count of second boundaries, e.g. "SQL System (3 sec.)".
        Me.Text = myTitle & " " & "(" & DateDiff(DateInterval.Second, time_start, Now) & " " & "sec.)"

        myDS.Dispose()
        Call SetHourGlass(False)

    End Sub

End Class
