' Members of UgovoriODForm that its other pieces use but none declares.

Partial Public Class UgovoriODForm

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tabs over the grid while a row is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GCC.Location
            GCC.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
        Else
            isLockedWindow = False
            GCC.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            GCC.Focus()
        End If
    End Sub

    ''' <summary>The service contracts of one year, all months (SolreRel UgovoriOD_PopulateGrid, month 0).</summary>
    Private Sub PopulateGrid(ByVal Godina As Integer)
        Dim ds As DataSet = Nothing
        Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(ws)
                                                                    Dim poruka As String = String.Empty
                                                                    ds = ws.UgovoriOD_PopulateGrid(gFirmaGUID, Godina, 0, poruka)
                                                                    Return poruka
                                                                End Function, "UgovoriODForm-PopulateGrid")
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCC.DataSource = ds.Tables(0)
        ButtonsEnabled()
    End Sub

    Private Sub UgovoriODForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list shows the contracts of the user's year: choosing the year loads the grid.
        isLoading = False
        LockBasicWindow(False)
        ' The kinds of work a contract names (UG_VRSTAPOSLA 1 to 5, as the contracts' Excel import lists them).
        Dim vrste As New DataTable("VrstePosla")
        vrste.Columns.Add("ID", GetType(Short))
        vrste.Columns.Add("Naziv", GetType(String))
        For Each v In {"Privremeni i povremeni poslovi", "Stručno osposobljavanje za rad bez zasnivanja radnog odnosa", "Praktična nastava i vježbe", "Rad za opće dobro u skladu s općim propisom", "Drugi angažmani u skladu sa važećim propisima"}
            vrste.Rows.Add(vrste.Rows.Count + 1, v)
        Next
        cboVrstaPosla.Properties.DataSource = vrste
        cboVrstaPosla.Properties.ValueMember = "ID"
        cboVrstaPosla.Properties.DisplayMember = "Naziv"
        PopulateCboGodine()
    End Sub

    Private Sub btnNoviIzmjeniBrisi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click, btnIzmjeni.Click, btnBrisi.Click
        If sender Is btnNovi Then Novi() Else If sender Is btnIzmjeni Then Izmjeni() Else Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In the editor this cancels the entry and returns to the list instead of closing the form.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
            Return
        End If
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        If e.KeyCode = Keys.Enter Then Izmjeni() Else If e.KeyCode = Keys.Delete Then Brisi()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then Izmjeni()
    End Sub

    ''' <summary>The posting panel; btnKreiraj posts the selected contracts, btnOtkaziFinNalog closes it.</summary>
    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        If GView.SelectedRowsCount = 0 Then
            WarningMessage(LR(175))
            Return
        End If
        GroupControlFinNalog.Visible = True
        GroupControlFinNalog.BringToFront()
    End Sub

    Private Sub btnOtkaziFinNalog_Click(sender As Object, e As EventArgs) Handles btnOtkaziFinNalog.Click
        GroupControlFinNalog.Visible = False
    End Sub

    ''' <summary>Posts the selected contracts (SolreRel UgovoriOD_Knjizi, which answers with a message when it fails) and reloads the year.</summary>
    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Dim niz As String = SelektovaniUgovori()
        If niz = "" Then Return
        If Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(ws) ws.UgovoriOD_Knjizi(gFirmaGUID, niz), "UgovoriODForm-Knjizi") Then
            Sviraj("STAVKA")
            GroupControlFinNalog.Visible = False
            PopulateGrid(cboGodinaOd.SelectedIndex + 2010)
            OsvjeziToDo()
        End If
    End Sub

    ''' <summary>Copies the selected contracts (SolreRel UgovoriOD_Kopiraj) and reloads the year.</summary>
    Private Sub btnKopiraj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKopiraj.ItemClick
        Dim niz As String = SelektovaniUgovori()
        If niz = "" Then Return
        If Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(ws)
                                                                     Dim poruka As String = String.Empty
                                                                     ws.UgovoriOD_Kopiraj(gFirmaGUID, niz, poruka)
                                                                     Return poruka
                                                                 End Function, "UgovoriODForm-Kopiraj") Then PopulateGrid(cboGodinaOd.SelectedIndex + 2010)
    End Sub

    ''' <summary>The PDN form of the selected contracts; APR-1036 is the same report in its resident's kind (Vrsta 1).</summary>
    Private Sub btnPrintPDN_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintPDN.ItemClick, btnPrintAPR1036.ItemClick
        Dim niz As String = SelektovaniUgovori()
        If niz = "" Then Return
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(New UgovoriPDNReport(niz, If(e.Item Is btnPrintAPR1036, 1, 0)))
        pt.ShowRibbonPreview()
    End Sub

    ''' <summary>The JS-3320 form of the selected contracts.</summary>
    Private Sub btnPrintJS3320_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintJS3320.ItemClick
        Dim niz As String = SelektovaniUgovori()
        If niz = "" Then Return
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(New UgovoriJS3320Report(niz))
        pt.ShowRibbonPreview()
    End Sub

    ''' <summary>The UG_IDs of the selected rows joined by commas, as the services take them; empty (with a warning) when none is selected.</summary>
    Private Function SelektovaniUgovori() As String
        Dim niz As String = String.Join(",", GView.GetSelectedRows().Where(Function(r) r >= 0).Select(Function(r) CStr(GView.GetRowCellValue(r, colUG_ID))))
        If niz = "" Then WarningMessage(LR(175))
        Return niz
    End Function

    ''' <summary>An empty contract of the user's year in the editor, with the entity's rates.</summary>
    Private Sub Novi()
        isNew = True
        myID = 0
        isLoading = True
        For Each t As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {txtBroj, txtPartner, txtObrJed, txtNapomena, txtNazivPosla}
            t.Text = ""
        Next
        lbnPartner.Text = ""
        lbnObrJed.Text = ""
        For Each c As DevExpress.XtraEditors.CalcEdit In New DevExpress.XtraEditors.CalcEdit() {ceBrutoII, ceVoda, ceNepogode, cePIO, ceBruto, ceOlaksica, ceOsnovica, ceZDR, ceOsnovicaPoreza, cePorez, ceNeto}
            c.EditValue = FMDec(0, 2)
        Next
        deDatum.EditValue = Date.Today
        deDatumZavrsetka.EditValue = Nothing
        deDatumIsplate.EditValue = Nothing
        cboVrstaPosla.EditValue = Nothing
        isLoading = False
        chkNerezidenti_CheckedChanged(chkNerezidenti, EventArgs.Empty)
        LockBasicWindow(True)
        txtBroj.Focus()
    End Sub

    ''' <summary>The focused contract in the editor, with its stored rates (the reverse of Snimi).</summary>
    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled OrElse GView.FocusedRowHandle < 0 Then Return
        Dim row As DataRow = GView.GetDataRow(GView.FocusedRowHandle)
        isNew = False
        myID = CInt(row("UG_ID"))
        isLoading = True
        txtBroj.Text = NullToPrazno(row("UG_BROJ"))
        deDatum.EditValue = row("UG_DATUM")
        rgEntiteti.EditValue = row("UG_ENTITET")
        rgVrsta.EditValue = row("UG_VD")
        txtPartner.Text = NullToPrazno(row("UG_PARTNER"))
        lbnPartner.Text = NullToPrazno(row("Partner"))
        txtObrJed.Text = NullToPrazno(row("UG_OBRJED"))
        lbnObrJed.Text = NullToPrazno(row("ObrJed"))
        ceBrutoII.EditValue = row("UG_BRUTOII")
        ceVoda.EditValue = row("UG_PORV")
        ceNepogode.EditValue = row("UG_PORN")
        cePIOPosto.EditValue = row("UG_PIOPOSTO")
        cePIO.EditValue = row("UG_PIOIZNOS")
        ceBruto.EditValue = row("UG_BRUTO")
        ceOlaksicaPosto.EditValue = row("UG_OLAKSICAPOSTO")
        ceOlaksica.EditValue = row("UG_OLAKSICAIZNOS")
        ceOsnovica.EditValue = row("UG_OSNOVICA")
        ceZDRPosto.EditValue = row("UG_ZDRPOSTO")
        ceZDR.EditValue = row("UG_ZDRIZNOS")
        ceOsnovicaPoreza.EditValue = row("UG_OSNOVICAPOREZ")
        cePorezPosto.EditValue = row("UG_POREZPOSTO")
        cePorez.EditValue = row("UG_POREZIZNOS")
        ceNeto.EditValue = row("UG_NETO")
        txtNapomena.Text = NullToPrazno(row("UG_NAPOMENA"))
        deDatumZavrsetka.EditValue = If(IsDBNull(row("UG_DATUMZAVRSETKA")), Nothing, row("UG_DATUMZAVRSETKA"))
        deDatumIsplate.EditValue = If(IsDBNull(row("UG_DATUMISPLATE")), Nothing, row("UG_DATUMISPLATE"))
        txtNazivPosla.Text = NullToPrazno(row("UG_NAZIVPOSLA"))
        cboVrstaPosla.EditValue = row("UG_VRSTAPOSLA")
        isLoading = False
        myRowIndex = GView.FocusedRowHandle
        LockBasicWindow(True)
        txtBroj.Focus()
    End Sub

    ''' <summary>Deletes the selected contracts after the question (SolreRel UgovoriOD_Brisi) and reloads the year.</summary>
    Private Sub Brisi()
        If Not btnBrisi.Enabled Then Return
        Dim niz As String = SelektovaniUgovori()
        If niz = "" Then Return
        ShowYesNo(LR(2362) & " " & niz, "", LR(21), False)
        If gYesNo = ENUM_YES_NO.NO Then Return
        If Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(ws)
                                                                     Dim poruka As String = String.Empty
                                                                     ws.UgovoriOD_Brisi(gFirmaGUID, niz, poruka)
                                                                     Return poruka
                                                                 End Function, "UgovoriODForm-Brisi") Then PopulateGrid(cboGodinaOd.SelectedIndex + 2010)
    End Sub

    ''' <summary>The RS specification DL2 or DL3 of the selected contracts, for the month of the focused contract.</summary>
    Private Sub btnPrintDL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintDL2.ItemClick, btnPrintDL3.ItemClick
        Dim niz As String = SelektovaniUgovori()
        If niz = "" OrElse GView.FocusedRowHandle < 0 Then Return
        Dim datum As Date = CDate(GView.GetFocusedRowCellValue(colUG_DATUM))
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(New PLSpecifikacijaRSReport(If(e.Item Is btnPrintDL2, "DL2", "DL3"), 0, CShort(datum.Month), CShort(datum.Year), 1S, niz))
        pt.ShowRibbonPreview()
    End Sub

    ''' <summary>The title-bar help button opens the chapter of the contracts for work (Place - Ugovori o djelu, 160501).</summary>
    Private Sub UgovoriODForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(PoglavljeHelpa.Place_Ugovori_UgovorioDjelu)
        e.Cancel = True
    End Sub

    ''' <summary>The icon flag of a document by its extension, as the other document lists set colDOCFLAG: 6 Word, 2 Excel, 4 PDF, 3 image, 7 archive, 5 other.</summary>
    Private Shared Function ZastavicaDokumenta(ByVal dokument As String) As Integer
        Select Case LCase(IO.Path.GetExtension(dokument))
            Case ".doc", ".docx" : Return 6
            Case ".xls", ".xlsx" : Return 2
            Case ".pdf" : Return 4
            Case ".jpg", ".png" : Return 3
            Case ".zip", ".rar" : Return 7
        End Select
        Return 5
    End Function

    ''' <summary>A contract's row (by UG_ID) gets its document: the stored path (colUG_DDC) and the flag.</summary>
    Private Sub UpisiDokument(ByVal zaID As String, ByVal dokument As String)
        Dim red As Integer = GView.LocateByValue(0, colUG_ID, CInt(zaID))
        If red < 0 Then Exit Sub
        GView.SetRowCellValue(red, colDOCFLAG, ZastavicaDokumenta(dokument))
        GView.SetRowCellValue(red, colUG_DDC, dokument)
    End Sub

    ''' <summary>The contract's description for its document: number, date and partner.</summary>
    Private Function OpisUgovora() As String
        Return LR(523, -1) & ": " & NullToPrazno(GView.GetFocusedRowCellValue(colUG_BROJ)) & " (" & NullToPrazno(GView.GetFocusedRowCellValue(colUG_DATUM)) & ") " & NullToPrazno(GView.GetFocusedRowCellValue(colUG_PARTNER))
    End Function

    ''' <summary>A file attached to the focused contract (classDocumentManager.Browse, the contracts' folder), as the other lists attach theirs: the first path it gives is kept.</summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim id As Integer = CInt(GView.GetFocusedRowCellValue(colUG_ID))
        Dim dokument As String = classDocumentManager.Browse(DOCPARENT.Ugovori, id, OpisUgovora())
        If String.IsNullOrWhiteSpace(dokument) OrElse dokument.StartsWith("ERROR:") Then Exit Sub
        UpisiDokument(CStr(id), dokument.Split("|"c)(0))
    End Sub

    ''' <summary>A document from the upload folder attached to the focused contract (DocManUploadTempForm), as the other lists do.</summary>
    Private Sub cm_new_temp_Click(sender As Object, e As EventArgs) Handles cm_new_temp.Click
        If GView.FocusedRowHandle < 0 Then Exit Sub
        SetHourGlass(True)
        Using frm As New DocManUploadTempForm() With {.NoviOpis = OpisUgovora(), .Vrsta = DOCPARENT.Ugovori, .DocID = CInt(GView.GetFocusedRowCellValue(colUG_ID))}
            frm.SetDocCallback = New SetPartnerDelegat(AddressOf UpisiDokument)
            frm.ShowDialog()
        End Using
    End Sub

End Class
