' Displays a DataTable in a spreadsheet control and saves it as xlsx, xls or csv. Callers set the
' Friend fields before the form loads. In normal mode, UcitajDT reshapes the table according to
' myPosiljac and imports it into the first sheet, and the save button then prompts for a file. In
' inject mode, the control loads a document instead, and the save button writes inDT into its
' "podaci" sheet and saves in place. Any text in myErr is shown as a warning after loading.
Imports DevExpress.Spreadsheet

Public Class ExportToExcelForm

    Friend myPosiljac As String = "" 'GKDnevni, NarudzbeDobav
    Friend inDT As DataTable = Nothing 'ulazni datatable
    Friend myFileName As String = "" 'sugerirano ime file-a
    Friend myFormat As String = "xlsx" 'xlsx, xls, csv
    Friend myFormatCSVDelimiter As String = ";" 'ako je csv, default ";"
    Friend myFormatCSVEncoding As System.Text.Encoding = System.Text.Encoding.UTF8 'ako je csv
    Friend myAddHeaders As Boolean = True 'default True
    Friend myErr As String = ""
    Friend myIsInjectMode As Boolean = False

    Private Sub ExportToExcelForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Resursi()
        If Not myIsInjectMode Then
            Call UcitajDT()
        Else
            Call ExcelKontrola.LoadDocument()
        End If
        If myErr <> "" Then Call modPomocneFunkcije.WarningMessage(myErr)
    End Sub

    Private Sub Resursi()

        If myFormat = "csv" Then
            Me.Text = "Export Excel to CSV"
        End If

    End Sub

    Private Sub UcitajDT()
        Dim I As Integer = 0
        Dim inDT2 As New DataTable
        Dim newRow As DataRow

        If inDT IsNot Nothing Then

            ' Only "UgovoriDobavljaci" builds new columns, mapping the UGS_ fields to ŠIFRA,
            ' KOLIČINA and CIJENA. Every other sender gets a plain copy, and "NarudzbeDobavForm"
            ' also gets its own table name, which becomes the suggested file name.
            Select Case myPosiljac
                Case "UgovoriDobavljaci"
                    inDT2.TableName = "ExportUgovorDobavljac"
                    inDT2.Columns.Add("ŠIFRA", GetType(String))
                    inDT2.Columns.Add("KOLIČINA", GetType(Decimal))
                    inDT2.Columns.Add("CIJENA", GetType(Decimal))
                    inDT2.AcceptChanges()

                    For I = 0 To inDT.Rows.Count - 1
                        newRow = inDT2.NewRow
                        newRow.Item("ŠIFRA") = inDT.Rows.Item(I).Item("UGS_SIFRA")
                        newRow("KOLIČINA") = inDT.Rows.Item(I).Item("UGS_TRAZENAKOLICINA")
                        newRow("CIJENA") = inDT.Rows.Item(I).Item("UGS_UGOVORENAVPC")
                        inDT2.Rows.Add(newRow)
                    Next
                    inDT2.AcceptChanges()
                Case "NarudzbeDobavForm"
                    inDT2 = inDT.Copy
                    inDT2.TableName = "Nar_Dob"

                Case Else
                    inDT2 = inDT.Copy
            End Select
            ' The table goes in at row 0, column 0 of the first sheet. With myAddHeaders True, the
            ' column names fill row 0 and the data starts on row 1.
            ExcelKontrola.Document.Worksheets.Item(0).Import(inDT2, myAddHeaders, 0, 0)

            If myFileName = "" Then
                ExcelKontrola.Document.Options.Save.CurrentFileName = inDT2.TableName
            Else
                ' Spaces and both slash kinds become underscores, so "Nar dob/2" is suggested as
                ' "Nar_dob_2".
                myFileName = myFileName.Replace(" ", "_")
                myFileName = myFileName.Replace("/", "_")
                myFileName = myFileName.Replace("\", "_")
                ExcelKontrola.Document.Options.Save.CurrentFileName = myFileName
            End If

            ' The caller's table is disposed here too, so it cannot be reused after the form
            ' loads.
            inDT.Dispose()
            inDT2.Dispose()
        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click

        If Not myIsInjectMode Then

            ' The format is compared in lower case, and any unlisted value leaves the control's
            ' default save format as it is.
            Select Case myFormat.ToLower
                Case "xlsx"
                    ExcelKontrola.Options.Save.DefaultFormat = DocumentFormat.Xlsx
                Case "xls"
                    ExcelKontrola.Options.Save.DefaultFormat = DocumentFormat.Xls
                Case "csv"
                    With ExcelKontrola.Document
                        ' CChar keeps only the first character of the delimiter, so ";;" acts as
                        ' ";".
                        .Options.Export.Csv.ValueSeparator = CChar(myFormatCSVDelimiter)
                        .Options.Export.Csv.Encoding = myFormatCSVEncoding
                        ExcelKontrola.Options.Save.DefaultFormat = DocumentFormat.Csv
                    End With
            End Select

            Call ExcelKontrola.SaveDocumentAs()

            ' Only GKDnevni closes after saving; other senders keep the form open.
            If myPosiljac = "GKDnevni" Then
                Me.Close()
            End If

        Else

            Dim WS As Worksheet

            ' A failed lookup is taken to mean the sheet is missing, so the sheet is added and
            ' fetched again.
            Try
                WS = ExcelKontrola.Document.Worksheets.Item("podaci")
            Catch ex As Exception
                ExcelKontrola.Document.Worksheets.Add("podaci")
                WS = ExcelKontrola.Document.Worksheets.Item("podaci")
            End Try


            WS.Import(inDT, myAddHeaders, 0, 0)
            ' Unlike SaveDocumentAs above, this saves to the loaded document's current file.
            ExcelKontrola.SaveDocument()
            Me.Close()

        End If

    End Sub

End Class
