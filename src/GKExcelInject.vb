Imports DevExpress.Spreadsheet
Public Class GKExcelInject
    ''' <summary>
    ''' Passed to the worksheet import as the header flag; when False, only data values are written
    ''' from cell A1, with no row of column names.
    ''' </summary>
    Friend myAddHeaders As Boolean = False
    Private Sub GKExcelInject_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        ' With False, Defaults only fills empty date fields and skips the previous-year override.
        Defaults(False)
    End Sub

    Private Sub Resursi()
        Me.Text = "Excel Inject"
        lbnBrowse.Text = ""
        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' The label gets the loaded file's name, and btnSnimi_Click refuses to run while it is
        ' empty.
        ExcelKontrola.LoadDocument()
        lbnBrowse.Text = ExcelKontrola.Document.Options.Save.CurrentFileName
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills only empty date editors, from January 1 of the current year to today. When isDefault
    ''' is True and the current year differs from the user's year, both editors are overwritten with
    ''' the full previous calendar year: in year Y they become Y-1-01-01 to Y-1-12-31.
    ''' </summary>
    Private Sub Defaults(Optional isDefault As Boolean = False)
        If deOdDatum.Text = "" Then
            ' Both day/month readings of "01/01" give January 1, so the culture's date order does
            ' not change the result.
            deOdDatum.EditValue = FMDT(CDate("01/01/" & Year(Now)), DateFormat.ShortDate)
        End If
        If deDoDatum.Text = "" Then
            deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If
        If isDefault AndAlso Year(Now) <> GetUser.UserGodina Then
            deOdDatum.EditValue = FMDT(CDate((Year(Now) - 1).ToString & "-01-01"), DateFormat.ShortDate)
            deDoDatum.EditValue = FMDT(CDate((Year(Now) - 1).ToString & "-12-31"), DateFormat.ShortDate)
        End If
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If lbnBrowse.Text = "" Then
            WarningMessage("Niste odabrali Excel Datoteku")
            Exit Sub
        End If
        Dim myDS As New DataSet("DS")
        Dim Proxy As New CloudGK.CloudGKClient
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim ErrorMessage As String = ""
        Try
            ' Any ErrorMessage returned by the service stops the export before any sheet is
            ' touched.
            myDS = Proxy.BrutoBilansReport(gFirmaGUID, 3, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), "", False, False, True, True, ErrorMessage)
            Proxy.Close()
            If ErrorMessage <> "" Then
                WarningMessage(ErrorMessage)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort rather than Close, because a faulted WCF channel cannot be closed gracefully.
            Proxy.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        Dim myDT As New DataTable("DT")
        myDT = myDS.Tables(0).Copy
        myDS.Dispose()
        myDT.AcceptChanges()
        ' Drops these text columns so the sheet receives only KONTO and the amount columns.
        If myDT.Columns.Contains("KLASA") Then
            myDT.Columns.Remove("KLASA")
        End If
        If myDT.Columns.Contains("NAZIV") Then
            myDT.Columns.Remove("NAZIV")
        End If
        myDT.AcceptChanges()
        Dim j As Integer = 0
        j = myDT.Rows.Count - 1
        ' Three backward passes remove rows whose KONTO is empty, non-numeric or not exactly three
        ' characters. Walking from the end keeps the remaining indexes valid after RemoveAt.
        While j >= 0
            If NullToPrazno(myDT.Rows(j)("KONTO")) = "" Then
                myDT.Rows.RemoveAt(j)
            End If
            j -= 1
        End While
        myDT.AcceptChanges()
        j = myDT.Rows.Count - 1
        While j >= 0
            If Not IsNumeric(myDT.Rows(j)("KONTO")) Then
                myDT.Rows.RemoveAt(j)
            End If
            j -= 1
        End While

        myDT.AcceptChanges()
        j = myDT.Rows.Count - 1
        While j >= 0
            If myDT.Rows(j)("KONTO").ToString.Length <> 3 Then
                myDT.Rows.RemoveAt(j)
            End If
            j -= 1
        End While
        ' The key lets Rows.Find look up accounts; duplicate KONTO values would make this
        ' assignment throw.
        myDT.PrimaryKey = New DataColumn() {myDT.Columns("KONTO")}
        myDT.AcceptChanges()
        Dim myKonto As String = ""
        Dim myRow As DataRow
        j = 1
        ' Adds a zero row for every missing code from 001 to 999, e.g. j = 7 gives "007". This
        ' relies on columns D1 to S3 existing in the service result.
        While j <= 999
            myKonto = j.ToString.PadLeft(3, "0"c)
            myRow = myDT.Rows.Find(myKonto)
            If myRow Is Nothing Then
                myRow = myDT.NewRow
                myRow("KONTO") = myKonto
                myRow("D1") = 0D
                myRow("P1") = 0D
                myRow("S1") = 0D
                myRow("D2") = 0D
                myRow("P2") = 0D
                myRow("S2") = 0D
                myRow("D3") = 0D
                myRow("P3") = 0D
                myRow("S3") = 0D
                myDT.Rows.Add(myRow)
            End If
            j += 1
        End While
        myDT.AcceptChanges()
        Dim myView As New DataView(myDT)
        ' The sort is by text, but all kept codes are three characters, so "009" still comes
        ' before "010".
        myView.Sort = "KONTO"
        myDT.Dispose()
        myDT = myView.ToTable
        myView.Dispose()

        Dim myWorkSheet As DevExpress.Spreadsheet.Worksheet
        ' Reuses an existing "gk" sheet or creates it, so repeated exports overwrite the same
        ' sheet.
        If ExcelKontrola.Document.Worksheets.Contains("gk") Then
            myWorkSheet = ExcelKontrola.Document.Worksheets("gk")
        Else
            Me.ExcelKontrola.Document.Worksheets.Add("gk")
            myWorkSheet = ExcelKontrola.Document.Worksheets("gk")
        End If
        ' Writes from row 0, column 0 (cell A1), overwriting cells already there.
        myWorkSheet.Import(myDT, myAddHeaders, 0, 0)
        Try
            ' Saves back to the loaded file. If the save fails, the form stays open after the
            ' warning.
            ExcelKontrola.SaveDocument()
            Me.Close()
        Catch ex As Exception
            WarningMessage("Greška kod snimanja. Moguće da je Excel Datoteka otvorena")
        End Try
    End Sub
End Class
