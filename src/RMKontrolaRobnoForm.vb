' Fetches a report dataset from a WCF service for the current firm and a cutoff date, and builds a
' pivot grid from it. On load the date editor is set to today, and the refresh button runs
' PopulateDG. Each column of the first returned table becomes one pivot field, placed in an area
' chosen by the first three letters of the column name. If the service call fails, a warning is
' shown and the grid keeps its previous fields and data.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports System.ServiceModel

Public Class RMKontrolaRobnoForm

    Private Sub RMKontrolaRobnoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The date is stored as a short-date string, and PopulateDG turns it back into a date with
        ' CDate.
        deDoDat.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Private Sub PopulateDG()

        Dim ds As New DataSet

        Dim MyServis As New CloudRMServisi7.CloudRMServisi7Client

        MyServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyServis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))


        Try
            ' Close runs only after a successful call; a failed call is aborted instead, since a
            ' faulted WCF channel cannot be closed normally.
            ds = MyServis.AL_Kontrola_Robno(gFirmaGUID, CDate(deDoDat.EditValue))
            MyServis.Close()
        Catch GenEx As Exception
            MyServis.Abort()
            WarningMessage("LineWin ex: " & GenEx.ToString)
            SetHourGlass(False)
            Exit Sub
        End Try

        Dim fld As PivotGridField
        Dim col As String

        ' Clearing first keeps repeated refreshes from piling up duplicate fields.
        PivotGrid.Fields.Clear()
        For cnt As Integer = 0 To ds.Tables(0).Columns.Count - 1

            fld = New PivotGridField()
            fld.Name = "fld_" & ds.Tables(0).Columns(cnt).ColumnName.Replace(" ", "")
            ' Column names need at least four characters, or Substring throws; for example,
            ' "ROW_Artikl" gets the caption "Artikl" and the prefix "ROW".
            fld.Caption = ds.Tables(0).Columns(cnt).ColumnName.Substring(4)
            fld.FieldName = ds.Tables(0).Columns(cnt).ColumnName

            col = ds.Tables(0).Columns(cnt).ColumnName.Substring(0, 3)

            Select Case col

                Case "ROW"
                    fld.Area = PivotArea.RowArea

                Case "COL"
                    fld.Area = PivotArea.ColumnArea

                Case "DAT"
                    ' "n2" shows two decimals, so 1234.5 appears as 1,234.50, with separators set
                    ' by the current culture.
                    fld.Area = PivotArea.DataArea
                    fld.CellFormat.FormatType = FormatType.Numeric
                    fld.ValueFormat.FormatType = FormatType.Numeric
                    fld.TotalCellFormat.FormatType = FormatType.Numeric
                    fld.TotalValueFormat.FormatType = FormatType.Numeric
                    fld.CellFormat.FormatString = "n2"
                    fld.ValueFormat.FormatString = "n2"
                    fld.TotalCellFormat.FormatString = "n2"
                    fld.TotalValueFormat.FormatString = "n2"

                Case "FIL"
                    fld.Area = PivotArea.FilterArea
                    fld.CellFormat.FormatType = FormatType.Numeric
                    fld.ValueFormat.FormatType = FormatType.Numeric
                    fld.TotalCellFormat.FormatType = FormatType.Numeric
                    fld.TotalValueFormat.FormatType = FormatType.Numeric
                    fld.CellFormat.FormatString = "n2"
                    fld.ValueFormat.FormatString = "n2"
                    fld.TotalCellFormat.FormatString = "n2"
                    fld.TotalValueFormat.FormatString = "n2"

                ' An unknown prefix also goes to the filter area; filter headers are turned on
                ' here and never turned off again.
                Case Else
                    fld.Area = PivotArea.FilterArea
                    PivotGrid.OptionsView.ShowFilterHeaders = True

            End Select

            PivotGrid.Fields.Add(fld)
        Next

        PivotGrid.DataSource = Nothing
        PivotGrid.DataSource = ds.Tables(0)

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        PopulateDG()
    End Sub
End Class
