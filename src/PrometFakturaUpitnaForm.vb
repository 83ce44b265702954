' Builds a movement report of invoices, pro-forma invoices or calculations for a chosen date
' range. The caller sets myPosiljalac and myVS before the form loads. Load sets the captions and
' default dates, then fills three grids: warehouses, units and orders for the start date's year,
' with all rows selected. Changing the start date refills the orders. Printaj calls Izvjestaj,
' which checks the input, turns each grid's selected keys into a comma list, picks the report kind
' and returns the report for a ribbon preview.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Promet faktura, predracuna i kalkulacija za period: izbor skladista, naloga i obracunskih jedinica,
''' pa izvjestaj RMPrometFakturaReport. Vrstu dokumenta daje myPosiljalac, vrstu skladista myVS.
''' </summary>
Public Class PrometFakturaUpitnaForm
    ''' <summary>
    ''' Read in Resursi for the caption and in Izvjestaj for the report kind and isFakture.
    ''' </summary>
    Friend myPosiljalac As VrsteDokumenata
    ''' <summary>
    ''' Passed to classSklad.PopulateGridSklad to choose which warehouses are listed.
    ''' </summary>
    Friend myVS As VrsteSkladista

    Private Sub PrometFakturaUpitnaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        ' The default range runs from the first of the current month to today, so a form opened on
        ' the 17th covers the 1st to the 17th.
        dtOdDat.DateTime = New Date(Now.Year, Now.Month, 1)
        dtDoDat.DateTime = Now.Date
        ' This runs after the dates are set, so PopulateNalozi filters on the start date's year.
        PopulateGrids()
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        ' Calculations get LR(1668) and pro-formas LR(76). Every other kind, GlavnaKnjiga
        ' included, gets LR(1666).
        Select Case myPosiljalac
            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.ProizvodneKalkulacije
                Text = LR(1668)
            Case VrsteDokumenata.VeleprodajniPredracuni, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni
                Text = LR(76)
            Case Else
                Text = LR(1666)
        End Select
        lblOdDat.Text = LR(608)
        lblDoDat.Text = LR(609)
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(15, 0)
    End Sub

    Private Sub PopulateGrids()
        gcSkladista.DataSource = classSklad.PopulateGridSklad(True, myVS)
        gcObrJed.DataSource = classObrJed.PopulateLookupObrJedPLU(False)
        PopulateNalozi()
        ' Every row starts selected, so the report covers everything unless the user narrows the
        ' choice.
        gvSkladista.SelectAll()
        gvObrJed.SelectAll()
    End Sub

    Private Sub PopulateNalozi()
        ' Orders are filtered by the year of the start date only, so a range spanning two years
        ' lists only the first year's orders.
        Dim objDS As DataSet = classServisiRM.PopulateGridNaloga(" AND YEAR(GKM_DATNALOG) = " & dtOdDat.DateTime.Year)
        ' With no table returned, the grid keeps whatever source it had.
        If objDS IsNot Nothing AndAlso objDS.Tables.Count > 0 Then
            gcNalozi.DataSource = objDS.Tables(0)
            gvNalozi.SelectAll()
        End If
    End Sub

    Private Sub dtOdDat_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtOdDat.EditValueChanged
        ' Setting dtOdDat during Load raises this event before any orders are bound, and the check
        ' skips that reload. Each later reload selects every order again.
        If gcNalozi.DataSource Is Nothing Then Exit Sub
        PopulateNalozi()
    End Sub

    ''' <summary>Vrijednosti kolone polje oznacenih redova, odvojene zarezom.</summary>
    Private Shared Function Oznaceni(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal polje As String) As String
        Dim niz As New List(Of String)
        ' Negative handles, such as group rows, are skipped.
        For Each rh As Integer In gv.GetSelectedRows()
            If rh < 0 Then Continue For
            Dim dr As DataRow = gv.GetDataRow(rh)
            If dr IsNot Nothing Then niz.Add(NullToPrazno(dr(polje)))
        Next
        ' Selected rows with SKL_ID 3 and 7 give "3,7". With no selection the result is "".
        Return String.Join(",", niz)
    End Function

    ''' <summary>Izvjestaj prometa za unesene datume, oznacena skladista, naloge i obracunske jedinice (Nothing kad nesto nije izabrano).</summary>
    Friend Function Izvjestaj() As XtraReport
        If dtOdDat.DateTime > dtDoDat.DateTime Then
            WarningMessage(LR(608) & " > " & LR(609))
            Return Nothing
        End If
        Dim nizSkladista As String = Oznaceni(gvSkladista, "SKL_ID")
        Dim nizObrJed As String = Oznaceni(gvObrJed, "VM")
        Dim nizNaloga As String = Oznaceni(gvNalozi, "VN")
        ' Warehouses and units must be chosen. The orders list may be empty and is then passed as
        ' "".
        If nizSkladista = "" OrElse nizObrJed = "" Then
            WarningMessage(LR(175, -1))
            Return Nothing
        End If

        ' The default is PrometFaktura with isFakture True. GlavnaKnjiga switches to
        ' PrometFakturaFU, and calculations switch to PrometKalkulacija. Pro-formas keep
        ' PrometFaktura but set isFakture to False.
        Dim vrsta As RMPrometFakturaReport.ReportName = RMPrometFakturaReport.ReportName.PrometFaktura
        Dim isFakture As Boolean = True
        Select Case myPosiljalac
            Case VrsteDokumenata.GlavnaKnjiga
                vrsta = RMPrometFakturaReport.ReportName.PrometFakturaFU
            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.ProizvodneKalkulacije
                vrsta = RMPrometFakturaReport.ReportName.PrometKalkulacija
            Case VrsteDokumenata.VeleprodajniPredracuni, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni
                isFakture = False
        End Select

        ' The dates lose their time part and the partner text is trimmed. Two check boxes go over
        ' as Short 1 or 0, while chkPoDanima goes as a Boolean.
        Return New RMPrometFakturaReport(vrsta, dtOdDat.DateTime.Date, dtDoDat.DateTime.Date, txtPartneri.Text.Trim, nizSkladista, nizNaloga, nizObrJed, isFakture,
                                         CShort(If(chkDnevna.Checked, 1, 0)), CShort(If(chkFiskalizirani.Checked, 1, 0)), chkPoDanima.Checked)
    End Function

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        SetHourGlass(True)
        Dim report As XtraReport = Izvjestaj()
        ' The hourglass is turned off before the Nothing check, so the warning paths don't leave
        ' the wait cursor showing.
        SetHourGlass(False)
        If report Is Nothing Then Exit Sub
        Dim pt As New ReportPrintTool(report, False)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
