' Drives the header/item editing screen and its print previews, working from a header grid
' (GVZag), an item grid (GVSta) and a norms grid (GVNorme). Each print handler takes the focused
' header's colPonuda id and calls classBuildPonudeDin.DS_Ponuda. It binds one table of the result
' to a grid, fills the page header and footer of a printable component, then generates and
' previews it. Edit and delete actions first check trenutnoPravo, which PostaviPravo sets and
' which must be at least 2. They then clear and load the editors and call LockBasicWindow to
' overlay the header or item panel. They record isNew, myRowIndex, zagID, staID, clZag and clSta
' in shared fields for the save code to use.
Partial Public Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Ispis"

    ''' <summary>
    ''' Builds a print preview of the MATERIJAL table for the focused header. The flow is: id from
    ''' the grid, dataset from DS_Ponuda with False, table bound to GCMat, header and footer set on
    ''' pcMaterijalAll, then the document is generated and shown.
    ''' </summary>
    Private Sub btnPrintMaterijalAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintMaterijalAll.ItemClick

        Dim PonudaID As Integer
        Dim Header1 As String
        Dim Header2 As String
        Dim Header3 As String
        Dim Footer1 As String
        Dim Footer2 As String
        Dim ds As DataSet
        Dim cl As classBuildPonudeDin
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter

        PonudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        ds = New DataSet
        cl = New classBuildPonudeDin
        ' The All handlers pass False and the Only handlers pass True. Apart from that flag, each
        ' All/Only pair for material and machines builds the same report.
        ds = cl.DS_Ponuda(PonudaID, False)
        GCMat.DataSource = ds.Tables("MATERIJAL")
        ' Disposing the DataSet does not clear its tables, so the table just bound to GCMat keeps
        ' its rows.
        ds.Dispose()
        cl.Dispose()

        ' The three header strings fill the left, centre and right areas of the page header in
        ' that order. The third area is left empty here.
        Header1 = "Line.System - " & GetFirma().FirmaIme
        Header2 = LR(1382, -1)
        Header3 = ""
        Footer1 = My.Application.Info.Copyright
        ' DevExpress replaces this placeholder with the current page number and the page count
        ' when the pages are rendered.
        Footer2 = "[Page # of Pages #]"
        Dim printedby As String
        ' This value is always overwritten by one of the branches below. The format is first name,
        ' a space, the first letter of the surname and ". ".
        printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        ' When the company option DatumNaDokumentima is on, the current date and time is appended
        ' to the signature. For example, Ime "A" and Prezime "Bcd" give "A B. " followed by the
        ' timestamp; otherwise only "A B. " is used.
        If GetFirma.DatumNaDokumentima = True Then
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
        ' Both collections are cleared before AddRange, so repeated clicks replace the previous
        ' texts on the same component instead of appending a second set.
        hf = TryCast(pcMaterijalAll.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Footer.Content.AddRange({Footer1, Footer2, printedby})
        hf.Header.Content.AddRange({Header1, Header2, Header3})
        ' The document must be created after the header and footer are set, or the pages would not
        ' carry them. ShowRibbonPreview then opens it using the form's LookAndFeel.
        pcMaterijalAll.CreateDocument()

        pcMaterijalAll.ShowRibbonPreview(LookAndFeel)

    End Sub

    ''' <summary>
    ''' Same flow as the material report, but it binds the MASINE table to GCMas, uses title LR(195)
    ''' and prints through pcMasAll.
    ''' </summary>
    Private Sub btnPrintMasineAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintMasineAll.ItemClick

        Dim PonudaID As Integer
        Dim Header1 As String
        Dim Header2 As String
        Dim Header3 As String
        Dim Footer1 As String
        Dim Footer2 As String
        Dim ds As DataSet
        Dim cl As classBuildPonudeDin
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter

        PonudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        ds = New DataSet
        cl = New classBuildPonudeDin
        ds = cl.DS_Ponuda(PonudaID, False)
        GCMas.DataSource = ds.Tables("MASINE")
        ds.Dispose()
        cl.Dispose()

        Header1 = "Line.System - " & GetFirma().FirmaIme
        Header2 = LR(195, -1)
        Header3 = ""
        Footer1 = My.Application.Info.Copyright
        Footer2 = "[Page # of Pages #]"
        Dim printedby As String
        printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
        hf = TryCast(pcMasAll.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Footer.Content.AddRange({Footer1, Footer2, printedby})
        hf.Header.Content.AddRange({Header1, Header2, Header3})
        pcMasAll.CreateDocument()

        pcMasAll.ShowRibbonPreview(LookAndFeel)

    End Sub

    ''' <summary>
    ''' Builds the RAD report with the flag True, bound to GCRad and printed through pcRadAll. This
    ''' is the only report that fills the third header area, using the focused header's
    ''' colNazivPonude value.
    ''' </summary>
    Private Sub btnPrintRadOnly_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintRadOnly.ItemClick

        Dim PonudaID As Integer
        Dim PonudaNAZ As String
        Dim Header1 As String
        Dim Header2 As String
        Dim Header3 As String

        Dim Footer1 As String
        Dim Footer2 As String
        Dim ds As DataSet
        Dim cl As classBuildPonudeDin
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter

        PonudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)
        PonudaNAZ = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNazivPonude)

        ds = New DataSet
        cl = New classBuildPonudeDin
        ds = cl.DS_Ponuda(PonudaID, True)
        GCRad.DataSource = ds.Tables("RAD")
        ds.Dispose()
        cl.Dispose()

        Header1 = "Line.System - " & GetFirma().FirmaIme
        Header2 = LR(1374, -1)
        Header3 = PonudaNAZ
        Footer1 = My.Application.Info.Copyright
        Footer2 = "[Page # of Pages #]"
        Dim printedby As String
        printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
        hf = TryCast(pcRadAll.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Footer.Content.AddRange({Footer1, Footer2, printedby})
        hf.Header.Content.AddRange({Header1, Header2, Header3})
        pcRadAll.CreateDocument()

        pcRadAll.ShowRibbonPreview(LookAndFeel)

    End Sub

    ''' <summary>
    ''' Differs from btnPrintMaterijalAll only in passing True to DS_Ponuda. It uses the same grid,
    ''' title and printable component.
    ''' </summary>
    Private Sub btnPrintMaterijalOnly_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintMaterijalOnly.ItemClick

        Dim PonudaID As Integer
        Dim Header1 As String
        Dim Header2 As String
        Dim Header3 As String
        Dim Footer1 As String
        Dim Footer2 As String
        Dim ds As DataSet
        Dim cl As classBuildPonudeDin
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter

        PonudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        ds = New DataSet
        cl = New classBuildPonudeDin
        ds = cl.DS_Ponuda(PonudaID, True)
        GCMat.DataSource = ds.Tables("MATERIJAL")
        ds.Dispose()
        cl.Dispose()

        Header1 = "Line.System - " & GetFirma().FirmaIme
        Header2 = LR(1382, -1)
        Header3 = ""
        Footer1 = My.Application.Info.Copyright
        Footer2 = "[Page # of Pages #]"
        Dim printedby As String
        printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
        hf = TryCast(pcMaterijalAll.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Footer.Content.AddRange({Footer1, Footer2, printedby})
        hf.Header.Content.AddRange({Header1, Header2, Header3})
        pcMaterijalAll.CreateDocument()

        pcMaterijalAll.ShowRibbonPreview(LookAndFeel)

    End Sub

    ''' <summary>
    ''' Differs from btnPrintMasineAll only in passing True to DS_Ponuda.
    ''' </summary>
    Private Sub btnPrintMasineOnly_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintMasineOnly.ItemClick

        Dim PonudaID As Integer
        Dim Header1 As String
        Dim Header2 As String
        Dim Header3 As String
        Dim Footer1 As String
        Dim Footer2 As String
        Dim ds As DataSet
        Dim cl As classBuildPonudeDin
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter

        PonudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        ds = New DataSet
        cl = New classBuildPonudeDin
        ds = cl.DS_Ponuda(PonudaID, True)
        GCMas.DataSource = ds.Tables("MASINE")
        ds.Dispose()
        cl.Dispose()

        Header1 = "Line.System - " & GetFirma().FirmaIme
        Header2 = LR(195, -1)
        Header3 = ""
        Footer1 = My.Application.Info.Copyright
        Footer2 = "[Page # of Pages #]"
        Dim printedby As String
        printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            printedby = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
        hf = TryCast(pcMasAll.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Footer.Content.AddRange({Footer1, Footer2, printedby})
        hf.Header.Content.AddRange({Header1, Header2, Header3})
        pcMasAll.CreateDocument()

        pcMasAll.ShowRibbonPreview(LookAndFeel)

    End Sub

#End Region

    ''' <summary>
    ''' Opens the plan window for the focused header's id, with this form set as its owner.
    ''' </summary>
    Private Sub btnDinPlan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDinPlan.ItemClick

        Dim ponudaID As Integer

        ponudaID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        ' Closing a shown default-instance form disposes it, so the next reference to
        ' BuildDinPlanForm gets a new instance that starts with the new MyPonudaID. Any error from
        ' the close is ignored so the window still opens.
        Try
            BuildDinPlanForm.Close()
        Catch ex As Exception

        End Try

        BuildDinPlanForm.Owner = Me
        BuildDinPlanForm.MyPonudaID = ponudaID
        BuildDinPlanForm.Show()
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    ''' <summary>
    ''' SnimiZaglavlje returns True on success. Only then does the handler play the sound, start
    ''' OsvjeziToDo through the delegate's BeginInvoke without waiting for it, and return to the
    ''' grid view. On failure the header panel stays open.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() = True Then
            Sviraj("STAVKA")
            Dim wdm As New BuildPonudeForm.ToDoDelegat(AddressOf OsvjeziToDo)
            wdm.BeginInvoke(Nothing, Nothing)
            LockBasicWindow(0)
        End If
    End Sub

    ''' <summary>
    ''' Cancelling saves nothing. It only hides the panels, and the editors keep their values until
    ''' the next clear.
    ''' </summary>
    Private Sub btnOzkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub


    ''' <summary>
    ''' Looks up the TLV node whose SKL_ID equals sKonto and stores its tlvVrstaPrava value in
    ''' trenutnoPravo. sKonto must be numeric text within Short range, because CShort throws
    ''' otherwise.
    ''' </summary>
    Private Sub PostaviPravo(sKonto As String)

        Dim nodeKonta As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim Pravo As Short = 0

        nodeKonta = TLV.FindNodeByFieldValue("SKL_ID", CShort(sKonto))
        If Not nodeKonta Is Nothing Then
            Pravo = nodeKonta.GetValue(tlvVrstaPrava)
        End If
        ' If no node matches, the right stays 0, which fails every "< 2" check below and blocks
        ' all edit and delete actions.
        trenutnoPravo = Pravo
    End Sub

    ''' <summary>
    ''' Resets the header editors. The date is set to today's short date and the coefficient to 1
    ''' formatted by FMDec with 3 decimals.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = ""
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        txtPartner.Text = ""
        lbnPartner.Text = ""

        txtNaziv.Text = ""
        ceKoef.EditValue = FMDec(1, 3)

        txtNapomena.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the item editors. Quantity, price and amount are formatted with the gK, gZ and 2
    ''' decimal arguments, matching the formatting LoadStavku uses.
    ''' </summary>
    Private Sub ClearStavke()

        txtRBR.Text = ""
        txtJM.Text = ""
        txtOpisStavke.Text = ""
        ceKol.Text = FMDec(0, gK)
        ceCijena.Text = FMDec(0, gZ)
        ceIznos.Text = FMDec(0, 2)
        cboKooperant.EditValue = Nothing

        GCNorme.DataSource = Nothing
        ' CShort gives the same value type that LoadStavku assigns to cboVrsta.
        cboVrsta.EditValue = CShort(0)

        deDinPocetak.EditValue = Nothing
        deDinKraj.EditValue = Nothing

        txtNS.Text = 0
        txtRadnici.Text = 0


    End Sub

    ''' <summary>
    ''' Mode 0 shows the grid layout filling the form with both panels hidden. Mode 1 overlays the
    ''' header panel and mode 2 the item panel at the top-left, disabling the grid layout
    ''' underneath. CancelButton is switched so Esc maps to exit, header cancel or item cancel, and
    ''' any other value changes nothing.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Short)

        Select Case iNacin
            Case 0 ' odbrnato zabrpnjujem
                TableLayout.Dock = DockStyle.Fill
                pnlZag.Visible = False
                pnlSta.Visible = False
                TableLayout.Enabled = True
                Me.CancelButton = btnIzlaz
            Case 1 ' vidi se zaglavlje
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2 ' vidi se stavka
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select

    End Sub

    ''' <summary>
    ''' Starts a new header once the right check passes. When _Konto is "%", nothing happens and no
    ''' message is shown.
    ''' </summary>
    Private Sub NovoZagljavlje()

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179, -1))
        Else
            If _Konto <> "%" Then
                ClearZaglavlje()
                isNew = True

                clZag = New classBuildPonudeZag
                ' zagID 0 together with isNew True marks the header as not yet stored. The number
                ' comes from DajMiNoviBrojPonude for the current _Konto and year.
                zagID = 0

                txtBroj.Text = clZag.DajMiNoviBrojPonude(_Konto, Year(Now))
                deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

                LockBasicWindow(1)

            End If
        End If

    End Sub

    Private Sub IzmjeniZaglavlje()
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2169, -1))
        Else
            ' A negative focused row handle means no data row is focused, so nothing is opened.
            If GVZag.FocusedRowHandle >= 0 Then
                ClearZaglavlje()
                LoadZaglavlje()
                LockBasicWindow(1)
                ' The row handle and isNew False are kept for the save path that follows the edit.
                myRowIndex = GVZag.FocusedRowHandle
                isNew = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike IzmjeniStavku, this does not need a focused item row. It starts with empty editors
    ''' and a fresh clSta.
    ''' </summary>
    Private Sub NovaStavka()

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180, -1))
        Else
            ClearStavke()
            PrikazStavke()
            LockBasicWindow(2)
            isNew = True
            clSta = New classBuildPonudeSta
        End If

    End Sub

    Private Sub IzmjeniStavku()

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180, -1))
        Else
            ' The order matters: clear, load the editors and norms, run PrikazStavke, then reload
            ' the norms, refresh the dynamic view with the loaded quantity, and finally show the
            ' panel.
            If GVSta.FocusedRowHandle >= 0 Then
                ClearStavke()
                LoadStavku()
                PrikazStavke()
                PopulateGridNorme()  'nakon promjene doprinosa teret stavke nije iste visine pa populate mijenja row height
                DinamickiPregledStavke(ceKol.EditValue)
                LockBasicWindow(2)
                myRowIndex = GVSta.FocusedRowHandle
                isNew = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' classBuildPonudeZag.Brisi returns an empty string on success or a message to show. No
    ''' confirmation is asked in this code.
    ''' </summary>
    Private Sub BrisiZaglavlje()

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2181, -1))
        Else
            Dim sRez As String = ""

            zagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)
            sRez = classBuildPonudeZag.Brisi(zagID)

            If sRez <> "" Then
                MsgBox(sRez)
            Else
                myRowIndex = GVZag.FocusedRowHandle
                ' The row is removed from the bound DataTable, so the grid drops it without a
                ' reload. The item grid is reloaded only when a row before the deleted one exists.
                CType(GCZag.DataSource, DataTable).Rows.Remove(GVZag.GetDataRow(myRowIndex))
                If myRowIndex > 0 And GVZag.RowCount > 0 Then
                    GVZag.SelectRow(myRowIndex - 1)
                    PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda))
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' The item object is loaded by id, asked to delete itself and disposed before its result is
    ''' checked. An empty result means success, as with headers.
    ''' </summary>
    Private Sub BrisiStavku()

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2181, -1))
        Else
            Dim sRez As String = ""
            staID = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colStavkaID)
            clSta = New classBuildPonudeSta(staID)
            sRez = clSta.Brisi()
            clSta.Dispose()

            If sRez <> "" Then
                MsgBox(sRez)
            Else
                myRowIndex = GVSta.FocusedRowHandle
                CType(GCSta.DataSource, DataTable).Rows.Remove(GVSta.GetDataRow(myRowIndex))
                If myRowIndex > 0 And GVSta.RowCount > 0 Then
                    GVSta.SelectRow(myRowIndex - 1)
                End If

            End If
        End If

    End Sub

    Private Sub BrisiStavkuNormu()
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2181, -1))
        Else
            Dim staID As Integer
            Dim normaID As String
            Dim clS As classBuildPonudeStaNorme

            staID = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colStavkaID)
            ' Comparing an Integer with Nothing compares it with 0, so an item id of 0 stops the
            ' delete.
            If staID <> Nothing Then
                ' NullToPrazno turns a missing norm id into an empty string, which skips the
                ' delete.
                normaID = NullToPrazno(GVNorme.GetRowCellValue(GVNorme.FocusedRowHandle, colNormaID))
                If normaID <> "" Then
                    clS = New classBuildPonudeStaNorme(staID, normaID)
                    clS.Brisi()
                    clS.Dispose()

                    myRowIndex = GVNorme.FocusedRowHandle
                    ' DataSource is Object, so Rows.Remove is called late-bound on the DataTable
                    ' behind the norms grid.
                    GCNorme.DataSource.rows.remove(GVNorme.GetDataRow(myRowIndex))
                    If myRowIndex > 0 And GVNorme.RowCount > 0 Then
                        GVNorme.SelectRow(myRowIndex - 1)
                    End If

                    ' The dynamic view is rerun with the current quantity so it reflects the norms
                    ' that remain.
                    DinamickiPregledStavke(ceKol.EditValue)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills the header editors from the row LoadPonuda returns for the focused id. If no row is
    ''' found, the method exits and the editors stay cleared.
    ''' </summary>
    Private Sub LoadZaglavlje()

        Dim dr As DataRow

        zagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)

        dr = classBuildPonudeZag.LoadPonuda(zagID)
        If dr Is Nothing Then Exit Sub


        'ZAGLAVLJE
        Dim clP As classPartneri

        txtBroj.Text = dr("PON_BROJ")
        deDatum.EditValue = dr("PON_DATUM")
        txtPartner.Text = dr("PON_PARTNER")
        ' The partner's name is looked up only when a partner code is present; otherwise the label
        ' is blanked.
        If txtPartner.Text <> "" Then
            clP = New classPartneri(txtPartner.Text)
            lbnPartner.Text = clP.Naziv
            clP.Dispose()
        Else
            lbnPartner.Text = ""
        End If

        txtNaziv.Text = dr("PON_NAZIV")
        ceKoef.EditValue = FMDec(dr("PON_KOEF"), 3)

        txtNapomena.Text = dr("PON_NAPOMENA")


    End Sub

    ''' <summary>
    ''' Loads the focused item into clSta. The object stays in the field after this method, for the
    ''' save code to use.
    ''' </summary>
    Private Sub LoadStavku()

        staID = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colStavkaID)
        clSta = New classBuildPonudeSta(staID)


        'Stavke
        txtRBR.Text = clSta.P03RBR
        txtOpisStavke.Text = clSta.P04Naziv
        txtJM.Text = clSta.P05JM
        ceKol.Text = FMDec(clSta.P06KOL, gK)
        ceCijena.Text = FMDec(clSta.P07Cijena, gZ)
        ceIznos.Text = FMDec(clSta.P10Iznos, 2)

        ' An empty or null cooperant leaves the combo with no selection rather than an
        ' empty-string value.
        If NullToPrazno(clSta.P08KOOPERANT) = "" Then
            cboKooperant.EditValue = Nothing
        Else
            cboKooperant.EditValue = clSta.P08KOOPERANT
        End If
        cboVrsta.EditValue = CShort(clSta.P09VRSTA)

        ' An unset start or end date leaves the editor empty instead of showing a default date.
        If clSta.P11Din_Pocetak = Nothing Then
            deDinPocetak.EditValue = Nothing
        Else
            deDinPocetak.EditValue = clSta.P11Din_Pocetak
        End If
        If clSta.P12Din_Kraj = Nothing Then
            deDinKraj.EditValue = Nothing
        Else
            deDinKraj.EditValue = clSta.P12Din_Kraj
        End If
        ' Fills the norms grid for the loaded item. IzmjeniStavku calls PopulateGridNorme again
        ' afterwards.
        PopulateGridNorme()

    End Sub

End Class
