' Recomputes the money fields of the transfer line being edited and prints the focused transfer
' document. PreracunStavki works on side 1, the source, whose pricing follows the form's
' _vrstaSkladista field, and on side 2, which follows the kind of the focused header's second
' warehouse as found in classSklad.cacheSklad. Validating the quantity editor triggers that
' recalculation. Printaj checks the grid state and, when online, checks the document against the
' database. It then turns the line grid's column sorting into an ORDER BY string through
' KreirajSort and picks either a form report or the transfer report.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI


Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm



#Region "FIELDS"
#End Region


#Region "Preracunaj"


    ''' <summary>
    ''' Every result is rounded to two decimals by FormatNumber and later steps read that text back
    ''' with CDec, so derived values such as tax and margin are built from the rounded figures.
    ''' </summary>
    Private Sub PreracunStavki()

        Dim vrstaSkladistaSA As Short 'vrsta skladista za avansno skladiste

        ' The focused header row must name a second warehouse whose key exists in the cached
        ' warehouse table, because its SKL_VRSTA_SKLADISTA chooses the pricing branch for side 2.
        vrstaSkladistaSA = classSklad.cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")

        txtNV1.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtNC1.Text), 2)
        txtNV2.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtNC2.Text), 2)

        txtFV2.Text = FormatNumber(ceKolicina.EditValue * CDec(txtFC2.Text), 2)

        ' This is the purchase value minus the invoice value on side 2, e.g. quantity 10 at NC2
        ' 12.00 and FC2 10.00 gives 120.00 - 100.00 = 20.00.
        txtZavisniV2.Text = FormatNumber(CDec(txtNV2.Text) - CDec(txtFV2.Text), 2)

        ' Retail side: tax is taken out of the gross value, e.g. 10 x 11.70 = 117.00 at 17 gives
        ' 117.00 x 17 / 117 = 17.00 tax and 100.00 net.
        If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
            txtMPV1.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtMPC1.Text), 2)
            txtPorV1.Text = FormatNumber((CDec(txtMPV1.Text) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 2)
            txtVPV1.Text = FormatNumber(CDec(txtMPV1.Text) - CDec(txtPorV1.Text), 2)
        Else
            txtVPV1.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtVPC1.Text), 2)
            txtPorV1.Text = FormatNumber((CDec(txtVPV1.Text) * CDec(txtPorezPos.Text)) / 100, 2)
            txtMPV1.Text = FormatNumber(CDec(txtVPV1.Text) + CDec(txtPorV1.Text), 2)
        End If
        If vrstaSkladistaSA = VrsteSkladista.MaloprodajnoSkladiste Then
            txtMPV2.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtMPC2.Text), 2)
            txtPorV2.Text = FormatNumber((CDec(txtMPV2.Text) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 2)
            txtVPV2.Text = FormatNumber(CDec(txtMPV2.Text) - CDec(txtPorV2.Text), 2)
        Else
            txtVPV2.Text = FormatNumber(CDec(ceKolicina.EditValue) * CDec(txtVPC2.Text), 2)
            txtPorV2.Text = FormatNumber((CDec(txtVPV2.Text) * CDec(txtPorezPos.Text)) / 100, 2)
            txtMPV2.Text = FormatNumber(CDec(txtVPV2.Text) + CDec(txtPorV2.Text), 2)
        End If

        ' Margin is the net sale value minus the purchase value, so it depends on whichever branch
        ' above set txtVPV1 and txtVPV2.
        txtMV1.Text = FormatNumber(CDec(txtVPV1.Text) - CDec(txtNV1.Text), 2)
        txtMV2.Text = FormatNumber(CDec(txtVPV2.Text) - CDec(txtNV2.Text), 2)


    End Sub


    Private Sub ceKolicina_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ceKolicina.Validating

        Dim ceKol As CalcEdit

        ceKol = CType(sender, CalcEdit)
        ' A zero quantity skips the recalculation, but the package flag below is still reset.
        If ceKol.EditValue <> 0 Then
            If chkKolicina.Checked Then
                ' When the package box is ticked, the typed number is replaced with the value
                ' VratiKolicinuPoPaketima returns for the current item code before the totals are
                ' recomputed.
                ceKol.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifra.Text, ceKol.EditValue)
            End If
            PreracunStavki()
        End If
        ' Clearing the flag after each validation means the next typed quantity is taken as
        ' entered unless the box is ticked again.
        chkKolicina.Checked = False
        lblKolicina.Text = LR(929, -1)
    End Sub

    Private Sub txtSoba_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSoba.Validated
        ' A non-empty room number is resolved to an ID for the current hotel object; an unmatched
        ' number clears the text, refocuses the field and warns, and an empty field clears
        ' MySobaID.
        If txtSoba.Text <> "" Then
            MySobaID = classSobe.SobaID_preko_BrojSobe(txtSoba.Text, gHotel_ObjekatID)
            If MySobaID = Nothing Then
                txtSoba.Text = ""
                txtSoba.Focus()
                WarningMessage(LR(2086, -1).ToUpper())
            End If
        Else
            MySobaID = Nothing
        End If
    End Sub
#End Region


#Region "PRINT"
    ''' <summary>
    ''' DirektnoPrint sends the transfer report straight to the printer, isObrazac switches to a
    ''' form report that always opens in preview, and isBarKod is passed on to whichever report is
    ''' built.
    ''' </summary>
    Private Sub Printaj(ByVal DirektnoPrint As Boolean, ByVal isBarKod As Short, ByVal isObrazac As Boolean)
        If btnPrint.Enabled = False Then
            Exit Sub
        End If
        If GVSta.RowCount = 0 Then
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        Dim KontrolaKolicinaNaStanju As Decimal

        ' Both the header ID and its parent ID are read here, because the form reports take the
        ' parent ID while the transfer report takes both.
        otacZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        Dim vrstaSkladista2sa As Short
        vrstaSkladista2sa = classSklad.cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")
        Dim vrstaDoku2 As Short
        ' The form report's document kind is 50 plus the destination warehouse kind, e.g. kind 2
        ' gives 52.
        vrstaDoku2 = 50 + vrstaSkladista2sa

        Dim skladiste1 As Integer
        skladiste1 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)

        If gOnlineOffLine = OnlineOffLine.OnLine Then 'ONLINE
            Dim OnlineCount As Integer
            OnlineCount = CType(GCSta.DataSource, DataTable).Rows.Count

            ' Online, the number returned by KontrolaPrinta must equal the number of rows bound to
            ' the line grid; otherwise the lines are reloaded and printing stops so the user
            ' checks the document again.
            If classRMZag.KontrolaPrinta(zagid, KontrolaKolicinaNaStanju) <> OnlineCount Then
                WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" & vbCrLf & "Ponovo prekontrolišite dokument prije printanja.")
                PopulateGridStavke(zagid, otacZagID)
                Exit Sub
            End If


            ' Under FEFO mode 4 a server check must answer exactly "OK"; any other reply is parsed
            ' and shown in a text window and nothing is printed, and offline that mode blocks
            ' printing entirely.
            If GetFirma.PracenjeFEFO = 4 Then
                Dim xODG As String = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(zagid, otacZagID, _vrstaDokumenta)
                If xODG <> "OK" Then
                    MyNotePad(modPomocneFunkcije.ParsirajCloudOdgovor(xODG))
                    Exit Sub
                End If
            End If
        Else            'OFFLINE
            If GetFirma.PracenjeFEFO = 4 Then
                WarningMessage(LR(3344, -1))
                Exit Sub
            End If
        End If

        Dim KriterijSort, KoloneSort, KoloneSortSmjer As String
        KriterijSort = ""
        KoloneSort = ""
        KoloneSortSmjer = ""

        ' Each sorted grid column is mapped to a qualified SQL column and appended in sort
        ' priority, e.g. ART_NAZIV descending then RMS_ULAZ ascending yields
        ' "dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_ULAZ ASC".
        If GVSta.SortedColumns.Count > 0 Then 'ima nesto iskoristeno za sortiranje i to schema sortiranja vuce se kao optionsFilter u ReportService klasu koja drzi parm. za subReport
            For Z As Integer = 0 To GVSta.SortedColumns.Count - 1
                KoloneSort = GVSta.SortedColumns(Z).FieldName
                KoloneSortSmjer = GVSta.SortedColumns(Z).SortOrder.ToString()
                ' Any sort order other than Ascending is written as DESC.
                If KoloneSortSmjer = "Ascending" Then
                    KoloneSortSmjer = "ASC"
                Else
                    KoloneSortSmjer = "DESC"
                End If

                Select Case KoloneSort
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", KriterijSort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & KoloneSortSmjer, KriterijSort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & KoloneSortSmjer, KriterijSort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & KoloneSortSmjer, KriterijSort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & KoloneSortSmjer, KriterijSort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & KoloneSortSmjer, KriterijSort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_IZLAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & KoloneSortSmjer, KriterijSort)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & KoloneSortSmjer, KriterijSort)
                    ' A field with no mapping adds RMS_ID ascending in its place, so the criterion
                    ' stays a valid column list.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", KriterijSort)

                End Select
            Next
        Else
            ' With no grid sorting the lines print in RMS_ID order.
            KriterijSort = "dbo.tblRMSta.RMS_ID ASC"
        End If

        If isObrazac = True Then

            ' A retail destination uses ObrazacKCM and any other kind uses ObrazacKCV, both with
            ' the same arguments.
            If vrstaSkladista2sa = VrsteSkladista.MaloprodajnoSkladiste Then
                Dim RePortTool As New ObrazacKCM(Nothing, otacZagID, KriterijSort, vrstaDoku2, GVZag.GetFocusedRowCellValue(colRMZ_PodVD), isBarKod, skladiste1)
                Dim PrintTool As New ReportPrintTool(RePortTool)
                PrintTool.ShowRibbonPreview()
            Else
                Dim RePortTool As New ObrazacKCV(Nothing, otacZagID, KriterijSort, vrstaDoku2, GVZag.GetFocusedRowCellValue(colRMZ_PodVD), isBarKod, skladiste1)
                Dim PrintTool As New ReportPrintTool(RePortTool)
                PrintTool.ShowRibbonPreview()
            End If
            Exit Sub
        End If

        ' The standard report receives the form's own _vrstaDokumenta rather than the derived
        ' vrstaDoku2.
        Dim PrintReport As New RMPrijenosniceReport(zagid, otacZagID, KriterijSort, Me._vrstaDokumenta, isBarKod)
        Dim PrintTool1 As New ReportPrintTool(PrintReport)
        If DirektnoPrint = True Then
            PrintTool1.Print()
        Else
            PrintTool1.ShowRibbonPreview()
        End If

    End Sub

    ''' <summary>
    ''' Appends one sort term to the criterion passed by reference, adding a comma separator only
    ''' when the criterion already has non-blank text.
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If System.String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub


#End Region



End Class
