Imports DevExpress.Spreadsheet

''' <summary>
''' Shows dtSource in a spreadsheet so it can be saved. The caller must set dtSource, myPosiljalac
''' and any extra tables before showing the form, because Load reads them once.
''' </summary>
Public Class ValtatraExcelForm
    Friend dtSource As DataTable
    Private Const amountNumberFormat As String = "_(* #,##0.00_);_(* (#,##0.00);_(* "" - ""??_);_(@_)"
    Private mySheet As Worksheet
    Friend myPosiljalac As String = ""
    Friend drugiDTzaRBB As DataTable
    Friend dtTest3 As DataTable ' kod testa generirani poznati ključevi
    Friend dtTest4 As DataTable ' kod testa  kategorizirani poznati ključevi
    Friend dtTest5 As DataTable ' kod testa  prema projektima
    Friend dtTest6 As DataTable ' kod testa  prema zbirnom nazivu
    Friend dtTest7 As DataTable ' kod testa  prema nalogu

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' Opens the control's save dialog, where the file name and format are chosen.
        ExcelKontrola.SaveDocumentAs()
    End Sub

    Private Sub ValtatraExcelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Get the active worksheet
        mySheet = ExcelKontrola.ActiveWorksheet

        ' Any value not matched here, including the empty default, names the sheet NavisionExport.
        If myPosiljalac = "RBB" Then
            mySheet.Name = "PLATA"
        ElseIf myPosiljalac = "INTESA" Then
            mySheet.Name = "Sheet1"
        ElseIf myPosiljalac = "UNI" Then
            mySheet.Name = "Sheet1"
        ElseIf myPosiljalac = "TEST" Then
            mySheet.Name = "NavisionSirovi"
        ElseIf myPosiljalac = "SIK1" Then
            mySheet.Name = "POČETNO STANJE"
        ElseIf myPosiljalac = "SIK2" Then
            mySheet.Name = "ARTIKLI"
        Else
            mySheet.Name = "NavisionExport"
        End If

        mySheet.ActiveView.ShowGridlines = True
        ' Make the worksheet fit on one printed page wider
        mySheet.PrintOptions.FitToPage = True

        ' Import data into the worksheet
        ExcelKontrola.Document.Worksheets(0).Import(dtSource, True, 0, 0)

        ' Worksheets.Add appends at the end, so each added sheet's index follows the Add order.
        ' The Add and Import pairs must stay in this sequence for the indices to match.
        If myPosiljalac = "RBB" Then
            ExcelKontrola.Document.Worksheets.Add("TO")                 ' dodaj u Excel tabu
            ' drugiDTzaRBB must be set for both RBB and TEST, since both import it into sheet 1.
            ExcelKontrola.Document.Worksheets(1).Import(drugiDTzaRBB, True, 0, 0)

        ElseIf myPosiljalac = "INTESA" Then
            ' INTESA and UNI only get two empty extra sheets, giving the three-sheet layout.
            ExcelKontrola.Document.Worksheets.Add("Sheet2")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets.Add("Sheet3")                 ' dodaj u Excel tabu

        ElseIf myPosiljalac = "UNI" Then
            ExcelKontrola.Document.Worksheets.Add("Sheet2")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets.Add("Sheet3")                 ' dodaj u Excel tabu

        ElseIf myPosiljalac = "TEST" Then
            ExcelKontrola.Document.Worksheets.Add("NavisionPopunjen")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(1).Import(drugiDTzaRBB, True, 0, 0)

            ExcelKontrola.Document.Worksheets.Add("Kljucevi")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(2).Import(dtTest3, True, 0, 0)

            ExcelKontrola.Document.Worksheets.Add("KljuceviDopunjeni")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(3).Import(dtTest4, True, 0, 0)

            ExcelKontrola.Document.Worksheets.Add("PoProjektima")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(4).Import(dtTest5, True, 0, 0)

            ExcelKontrola.Document.Worksheets.Add("Zbirno")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(5).Import(dtTest6, True, 0, 0)

            ExcelKontrola.Document.Worksheets.Add("Nalog")                 ' dodaj u Excel tabu
            ExcelKontrola.Document.Worksheets(6).Import(dtTest7, True, 0, 0)

        ElseIf myPosiljalac = "SIK1" Then

        ElseIf myPosiljalac = "SIK2" Then

        End If

    End Sub

End Class
