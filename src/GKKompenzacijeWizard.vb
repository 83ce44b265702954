' Shows partner rows loaded from the CloudGK service and sends the rows the user selects back to
' the service for compensation. On load, captions are localized and PopulateGRID fetches the data.
' The fetched data may be zipped or plain XML. PopulateGRID flags partners that have amounts on
' both sides and binds a copy of the table. Custom footer summaries on KUPAC and DOBAVLJAC add up
' only the selected rows, and a selection change triggers a recount. Kreiraj posts the selected
' rows, runs myCallBack on success and closes the form.
Imports System.IO
Imports System.ServiceModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class GKKompenzacijeWizard

    ''' <summary>
    ''' Running total shared by the Start, Calculate and Finalize phases of each custom summary. It
    ''' is reset at Start, so each column's total begins from zero.
    ''' </summary>
    Private customSum As Decimal = 0
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub GKKompenzacijeWizard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()

        PopulateGRID()

        ' Custom summary items take their value from GView_CustomSummaryCalculate, so the footers
        ' total the selected rows instead of all rows.
        GView.Columns("KUPAC").Summary.Add(SummaryItemType.Custom, "KUPAC")
        GView.Columns("DOBAVLJAC").Summary.Add(SummaryItemType.Custom, "DOBAVLJAC")
        CType(GView.Columns("KUPAC").Summary(0), GridSummaryItem).DisplayFormat = "{0:n2}"
        CType(GView.Columns("DOBAVLJAC").Summary(0), GridSummaryItem).DisplayFormat = "{0:n2}"

        AddHandler GView.CustomSummaryCalculate, AddressOf GView_CustomSummaryCalculate

    End Sub

    Private Sub Resursi()
        Text = LR(1262, -1) & " Wizard " & "(" & LR(2348, -1) & ")"

        btnKreiraj.Text = LR(508, 0)
        btnIzlaz.Text = LR(56, 1)

        colPARTNER.Caption = LR(452, -1)
        colNAZIV.Caption = LR(336, -1)
        colDOK.Caption = LR(1522, -1)
        colDATDOK.Caption = LR(261, -1)
        colKUPAC.Caption = LR(1938, -1)
        colDOBAVLJAC.Caption = LR(1939, -1)
        colIZNOS.Caption = LR(709, -1)
    End Sub

    Private Sub PopulateGRID()
        Dim dss As New DataSet

        Dim sDataCache As String = String.Empty

        Dim bk2 As New CloudGK.CloudGKClient
        bk2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bk2.ClientCredentials.UserName.Password = gAutoLoginPassword
        bk2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim infoPoruka As String = ""
        Dim jeLiZIP As Boolean = False
        Dim aBytes() As Byte = Nothing
        Try
            ' After this call the code reads jeLiZIP to decide how to read the bytes, and reads
            ' infoPoruka for a message from the service.
            aBytes = bk2.KompenzacijeWizard_GRID(gFirmaGUID, jeLiZIP, infoPoruka)
            bk2.Close()
        Catch
            ' A failed WCF channel is aborted rather than closed, and the exception still reaches
            ' the caller.
            bk2.Abort()
            Throw
        End Try

        ' When the service returns a message, the grid is left unbound and the message is shown
        ' instead.
        If Not String.IsNullOrEmpty(infoPoruka) Then
            Call WarningMessage(infoPoruka)
            Exit Sub
        End If

        If aBytes Is Nothing Then
            Exit Sub
        End If

        Dim mstream As New MemoryStream(aBytes)

        If jeLiZIP = True Then
            dss = UnZip_MS_HDD(mstream)
        Else
            dss.ReadXml(mstream)
        End If

        mstream.Dispose()

        Dim i, j As Integer

        i = 0
        j = 0

        ' Sets FFLAG to 1 on each row whose partner also has a nonzero amount on the opposite
        ' side. Example: partner P has row A with KUPAC 100 and row B with DOBAVLJAC 40. A's loop
        ' finds B and flags A; B's KUPAC is 0, so B's loop finds A and flags B. A partner with
        ' only KUPAC rows stays unflagged.
        For i = 0 To dss.Tables(0).Rows.Count - 1
            If dss.Tables(0).Rows(i)("KUPAC") <> 0 Then
                For j = 0 To dss.Tables(0).Rows.Count - 1
                    If dss.Tables(0).Rows(i)("PARTNER") = dss.Tables(0).Rows(j)("PARTNER") AndAlso dss.Tables(0).Rows(j)("DOBAVLJAC") <> 0D Then
                        dss.Tables(0).Rows(i)("FFLAG") = 1
                    End If
                Next
            Else
                For j = 0 To dss.Tables(0).Rows.Count - 1
                    If dss.Tables(0).Rows(i)("PARTNER") = dss.Tables(0).Rows(j)("PARTNER") AndAlso dss.Tables(0).Rows(j)("KUPAC") <> 0D Then
                        dss.Tables(0).Rows(i)("FFLAG") = 1
                    End If
                Next
            End If
        Next

        ' Makes the FFLAG values count as original values instead of pending edits.
        dss.Tables(0).AcceptChanges()

        dss.AcceptChanges()

        ' The grid gets a copy, so dss can be disposed right after.
        GControl.DataSource = dss.Tables(0).Copy

        dss.Dispose()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Kreiraj()
    End Sub

    Private Sub Kreiraj()

        ' i is reused below as the loop index over the selected handles.
        Dim i As Integer = GView.SelectedRowsCount

        If i = 0 Then
            Call WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim myDTKomp As New DataTable("DT")
        Dim wrDTKomp As DataRow, rw As DataRow
        Dim glglobaliteracija As Integer = 0

        Dim myselectedrows() As Integer
        myDTKomp.Columns.Add("ID", GetType(Integer))
        myDTKomp.Columns.Add("PARTNER", GetType(String))
        myDTKomp.Columns.Add("KUPAC", GetType(Decimal))
        myDTKomp.Columns.Add("DOBAVLJAC", GetType(Decimal))

        myselectedrows = GView.GetSelectedRows()

        For i = 0 To myselectedrows.Length - 1
            glglobaliteracija = myselectedrows(i)
            ' Group rows have no DataRow behind them, so only data rows are copied.
            If Not GView.IsGroupRow(glglobaliteracija) Then
                rw = GView.GetDataRow(GView.GetSelectedRows()(i))
                wrDTKomp = myDTKomp.NewRow
                wrDTKomp("ID") = rw("ID")
                wrDTKomp("PARTNER") = rw("PARTNER")
                wrDTKomp("KUPAC") = rw("KUPAC")
                wrDTKomp("DOBAVLJAC") = rw("DOBAVLJAC")
                myDTKomp.Rows.Add(wrDTKomp)
            End If
        Next

        Dim myDS As New DataSet("DS")
        myDS.Tables.Add(myDTKomp)

        Dim infoPoruka As String = String.Empty

        Dim bk2 As New CloudGK.CloudGKClient
        bk2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bk2.ClientCredentials.UserName.Password = gAutoLoginPassword
        bk2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' An empty returned string means the save succeeded; any text is shown as a warning
            ' and the form stays open.
            infoPoruka = bk2.KompenzacijeWizard_Snimi(gFirmaGUID, myDS)
            bk2.Close()
        Catch
            bk2.Abort()
            Throw
        Finally
            myDS.Dispose()
        End Try

        If Not String.IsNullOrEmpty(infoPoruka) Then
            Call WarningMessage(infoPoruka)
            Exit Sub
        End If

        If myCallBack IsNot Nothing Then
            ' Lets the opening code refresh its own data before this form closes.
            myCallBack.Invoke
        End If

        Me.Close()
    End Sub

    Private Sub GView_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GView.SelectionChanged
        ' The custom totals depend on the selection, not on cell values, so the view must be told
        ' to recompute them.
        TryCast(sender, GridView).UpdateSummary()
    End Sub

    Private Sub GView_CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs)
        Dim view As GridView = TryCast(sender, GridView)
        If e.SummaryProcess = CustomSummaryProcess.Start Then
            customSum = 0
        End If
        If e.SummaryProcess = CustomSummaryProcess.Calculate Then
            ' Only selected rows add to the total. For example, selecting rows with KUPAC 100 and
            ' 50 shows 150.00 under the "{0:n2}" format.
            If view.IsRowSelected(e.RowHandle) Then
                customSum += CType(e.FieldValue, Decimal)
            End If
        End If
        If e.SummaryProcess = CustomSummaryProcess.Finalize Then
            e.TotalValue = customSum
        End If
    End Sub

End Class
