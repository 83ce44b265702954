' Handles the form's button, menu, grid, mouse and key events, and hands most of the work to
' helper methods of the same partial class such as PopulateGridStavke, SnimiStavku, Printaj and
' PrintajPopratneDokumente. Focusing a row in GVZag loads the matching GVSta rows and decides
' whether btnDodavanjeNaimenovanja is enabled. Changing cboGodina reloads GVZag and then runs that
' focus logic by hand. The shared isLoading flag silences the focus handler while grids are
' refilled. The save handlers share myFasRowIndex, clSta, dtSta and isNew with the editing
' methods, and they act only after SnimiStavku or SnimiZaglavlje returns True.
Imports DevExpress.Utils.Menu
Imports LineWin.clsUsableFunctions
Imports lwcgp
Imports DevExpress.XtraPrinting


Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Zajednicke Varijable"


#End Region

#Region "Selektori"

#Region "Selektori Druge Vrste"
    ''' <summary>
    ''' Does nothing while isLoading is set. For a data row (handle &gt;= 0) it calls PostaviPravo
    ''' with the row's RMZ_SKLADISTE and loads GVSta for that row's RMZ_ID and RMZ_OTAC_ID, and only
    ''' then decides the button state. The button decision reads GVSta.RowCount, so it must come
    ''' after the load. A negative handle means no data row is focused, so the item grid is unbound
    ''' instead.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged

        If isLoading Then Exit Sub

        If GVZag.FocusedRowHandle >= 0 Then

            PostaviPravo(GVZag.GetRowCellValue( _
                e.FocusedRowHandle, colRMZ_SKLADISTE))

            PopulateGridStavke(GVZag.GetRowCellValue( _
                e.FocusedRowHandle, colRMZ_ID), GVZag.GetRowCellValue( _
                e.FocusedRowHandle, colRMZ_OTAC_ID))
            ' NullToPrazno turns a database null into an empty string, so a missing
            ' RMZ_DATDOKPRATECI keeps the button off. Otherwise the button is on only when
            ' myPRIKAZ is 0 and GVSta has at least one row; myPRIKAZ 1 always disables it.
            If NullToPrazno(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_DATDOKPRATECI)) = "" Then
                btnDodavanjeNaimenovanja.Enabled = False
            Else 'ako nije stampan jos , dodavanje naimenovanja je moguce samo odozgo
                If myPRIKAZ = 0 Then 'Dnevnik Rada
                    If GVSta.RowCount > 0 Then

                        btnDodavanjeNaimenovanja.Enabled = True
                    Else
                        btnDodavanjeNaimenovanja.Enabled = False
                    End If
                Else
                    btnDodavanjeNaimenovanja.Enabled = False
                End If
            End If
            ' The rights check runs last, so it overrides the decision above. A RadniNalozi level
            ' of 2 or lower disables the button whatever the date and row count, and only a level
            ' above 2 keeps the earlier result.
            If GetUser.UserRights.Item(gFirmaGUID).RadniNalozi < 2 Then
                btnDodavanjeNaimenovanja.Enabled = False
                Exit Sub
            End If
            If GetUser.UserRights.Item(gFirmaGUID).RadniNalozi = 2 Then
                btnDodavanjeNaimenovanja.Enabled = False
                Exit Sub
            End If
        Else
            GCSta.DataSource = Nothing
            btnDodavanjeNaimenovanja.Enabled = False 'nema naloga, ovo ne moze
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Enter opens the focused row through IzmjeniZaglavlje and Delete calls BrisiZaglavlje.
    ''' e.Handled is not set here.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVZag.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
                Return

            Case Keys.Delete
                BrisiZaglavlje()

        End Select

    End Sub

    ''' <summary>
    ''' Only the row whose handle equals Integer.MinValue gets custom painting. The default
    ''' indicator is drawn first, then a translucent red fill (alpha 100) and a red outline go over
    ''' it. e.Handled stops the grid from painting that cell again.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator


        If e.RowHandle = -2147483648 Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim newRect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, newRect)
            End Using
            ' DrawRectangle draws its right and bottom edges one pixel past Width and Height, so
            ' shrinking both by 1 keeps the outline inside the cell bounds.
            newRect.Height = newRect.Height - 1
            newRect.Width = newRect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, newRect)
        End If
        ' Data rows show a 1-based number, so handle 0 shows "1" and handle 4 shows "5". Negative
        ' handles keep their default text.
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused GVSta row with IzmjeniStavku(True) and Delete calls BrisiStavku.
    ''' e.Handled is left unset, as in GVZag_KeyDown.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
                Return

            Case Keys.Delete
                BrisiStavku()

        End Select

    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' DoubleClick carries no position, so the current screen mouse position is converted into
        ' the grid control's client coordinates and hit-tested against the view.
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If hi.RowHandle >= 0 Then 'brza provjera, uradjen pokusaj da se sacuva ustovremeno
            ' GetDataRow returns Nothing when the handle has no backing DataRow, and then no edit
            ' is opened.
            If GVSta.GetDataRow(hi.RowHandle) Is Nothing Then
                Exit Sub
            End If
            IzmjeniStavku(True)
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        ' Same hit-test as GCSta_DoubleClick, but it opens the GVZag row with IzmjeniZaglavlje.
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If hi.RowHandle >= 0 Then 'brza provjera, uradjen pokusaj da se sacuva ustovremeno
            If GVZag.GetDataRow(hi.RowHandle) Is Nothing Then
                Exit Sub
            End If
            IzmjeniZaglavlje()
        End If
    End Sub


    ''' <summary>
    ''' Only right clicks go further. The event point is already in the view's coordinates, so it is
    ''' hit-tested directly.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    ''' <summary>
    ''' GridViewGoreLijevoMenu appears only when the right click landed on a column header. Clicks
    ''' on cells, the indicator or empty space show nothing from here.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
        If hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then
            Dim gridMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            gridMenu.Init(hi)
            gridMenu.Show(hi.HitPoint)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as gvZagPokaziMenuGoreLijevo, with the menu bound to GVSta.
    ''' </summary>
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
        If hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then
            Dim gridMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            gridMenu.Init(hi)
            gridMenu.Show(hi.HitPoint)
        End If
    End Sub

    ''' <summary>
    ''' When cboGodina is "Dnevnik", myPRIKAZ is set to 0 and TLV gets the default colours. Any
    ''' other value sets myPRIKAZ to 1 and paints TLV rows LemonChiffon. GVZag is then reloaded
    ''' synchronously, so its rows exist before the checks below.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged

        If isLoading Then Exit Sub

        ' isLoading stays True during the reload, so GVZag_FocusedRowChanged ignores the focus
        ' changes the refill causes.
        isLoading = True

        If cboGodina.EditValue = "Dnevnik" Then
            TLV.Appearance.Empty.BackColor = _DefBGColor
            TLV.Appearance.Row.BackColor = _DefBGColor
            myPRIKAZ = 0
        Else
            TLV.Appearance.Empty.BackColor = Color.LemonChiffon
            TLV.Appearance.Row.BackColor = Color.LemonChiffon
            myPRIKAZ = 1
        End If

        PopulateGridZaglavljaSinhrono()

        ' The focus handler was silenced during the reload, so it is called by hand with isLoading
        ' briefly cleared. InvalidRowHandle is passed as the previous row and the current focused
        ' handle as the new one, which brings GVSta and the button in line with the row now
        ' focused.
        If GVZag.RowCount > 0 Then
            isLoading = False
            GVZag_FocusedRowChanged(GVZag, New DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs(DevExpress.XtraGrid.GridControl.InvalidRowHandle, GVZag.FocusedRowHandle))
            isLoading = True
        Else
            ' With no rows left, the item grid is unbound and ButtonsEnabled recomputes the
            ' buttons.
            GCSta.DataSource = Nothing
            ButtonsEnabled()

        End If

        isLoading = False
    End Sub


#End Region

#Region "Stavke"

    ''' <summary>
    ''' Nothing happens unless SnimiStavku returns True. A new item is appended to dtSta and
    ''' focused, and NovaStavka(False) starts the next one. An edited item is written back to its
    ''' grid row, and editing moves on to the following row.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click

        'Ovo bi u principu sve trebali imati, u slucaju da se snimanje uhvati
        If SnimiStavku() Then

            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then

                'Ako je kojim slucajem Dataset Empty, radimo Add Columns
                If GCSta.DataSource Is Nothing Then
                    ' When GCSta has no source, dtSta is rebuilt from the cached tblRMSta schema.
                    ' Clone copies the columns but not the rows, so the new row has columns to
                    ' fill and the grid starts empty.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                'ovo vise ne pada
                'Smijemo uraditi Add Row, vise se ne muci podvostrucavanje
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow()))
                GCSta.RefreshDataSource()
                'Ovdje se sve mora skonat samo sa Set Focused Cell Value ili IDom 
                'REFRESH ponovo resetuje, iz nepoznatog razloga, prije je valjalo

                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)

                ' The new row's handle comes from LocateByValue, which searches GVSta from handle
                ' 0 for an RMS_ID equal to staId. Clearing the selection and focusing that handle
                ' leaves myFasRowIndex and the focused row pointing at the row just added.
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex


                ' clSta is disposed only after DodajDataRow has copied its values into dtSta.
                clSta.Dispose()
                NovaStavka(False)
            Else
                ' IzmjeniDataRow copies clSta's values into the DataRow at myFasRowIndex, the row
                ' that was opened for editing.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))

                ' MoveNext leaves FocusedRowHandle unchanged on the last row, and comparing it
                ' with pos detects that case. For example, saving handle 4 of 5 rows ends editing,
                ' while saving handle 2 moves to handle 3 and opens it with IzmjeniStavku(False).
                Dim pos As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()

                If pos = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    SwitchControls(False)
                    LockBasicWindow(0)

                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If
            End If

            ButtonsEnabled()

        End If

    End Sub

    ''' <summary>
    ''' Saves the same way as btnSnimiSta_Click but always leaves edit mode afterwards. No next item
    ''' is started, and clSta is disposed before SwitchControls(False) and LockBasicWindow(0).
    ''' </summary>
    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick

        If SnimiStavku() Then

            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then

                'Ako je kojim slucajem Dataset Empty, radimo Add Columns
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                'ovo vise ne pada
                'Smijemo uraditi Add Row, vise se ne muci podvostrucavanje
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow()))
                GCSta.RefreshDataSource()
                'Ovdje se sve mora skonat samo sa Set Focused Cell Value ili IDom 
                'REFRESH ponovo resetuje, iz nepoznatog razloga, prije je valjalo

                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)
                ' SelectRow adds the new row to the selection but, unlike btnSnimiSta_Click, does
                ' not change FocusedRowHandle.
                GVSta.SelectRow(myFasRowIndex)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
            End If

            ' ButtonsEnabled runs before clSta is disposed and the controls are switched back.
            ButtonsEnabled()

            clSta.Dispose()
            SwitchControls(False)
            LockBasicWindow(0)

        End If

    End Sub

    ''' <summary>
    ''' Discards the edit without saving anything. ClearStavke runs before clSta is disposed, then
    ''' the window is unlocked and the cancel sound plays.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click

        ClearStavke()
        SwitchControls(False)
        clSta.Dispose()
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")


    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click

        NovoZaglavlje()

    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click

        IzmjeniZaglavlje()

    End Sub


    ''' <summary>
    ''' The buttons pass True to NovaStavka and IzmjeniStavku. In this file the False variants come
    ''' from btnSnimiSta_Click, which uses them to continue from one item to the next.
    ''' </summary>
    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click

        NovaStavka(True)

    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click

        IzmjeniStavku(True)

    End Sub

#End Region

#Region "Izlaz"

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        modPomocneFunkcije.Sviraj("IZLAZ")
        ' MyBase.Close raises the form's closing events, so any closing logic on the form still
        ' runs.
        MyBase.Close()
    End Sub

#End Region

#Region "Printanje"

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        ' Printaj receives (False, 0, False) here. btnKalkulacija passes 1 as the second argument
        ' and btnKalkulacijaMPC passes True as the third.
        Printaj(False, 0, False)

    End Sub

    Private Sub btnKalkulacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKalkulacija.ItemClick
        Printaj(False, 1, False)
    End Sub

    Private Sub btnKalkulacijeL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKalkulacijeL.ItemClick

        ' The btnKalkulacijeL variant goes through PrintajKalkL rather than Printaj.
        PrintajKalkL()
    End Sub


    Private Sub btnKalkulacijaMPC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKalkulacijaMPC.ItemClick
        Printaj(False, 0, True)
    End Sub

    ''' <summary>
    ''' Builds one preview from every GVZag row, in view order, so the grid's current filter and
    ''' sort decide what is printed and in which order. Row 0's report is the base document, and
    ''' each later row's pages are appended to it.
    ''' </summary>
    Private Sub btlPrintMultiple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btlPrintMultiple.ItemClick

        Dim cnt As Integer = 0
        Dim zagId As Integer = 0
        Dim otacId As Integer = 0
        Dim myDok As String = ""
        Dim myDatDok As Date
        Dim mySkl1 As Integer = 0
        Dim mySkl2 As Integer = 0
        Dim myDokPrateci As String = ""
        Dim myPartner As String = ""

        zagId = GVZag.GetRowCellValue(0, colRMZ_ID)
        otacId = GVZag.GetRowCellValue(0, colRMZ_OTAC_ID)
        myDok = GVZag.GetRowCellValue(0, colRMZ_DOK)
        myDatDok = GVZag.GetRowCellValue(0, colRMZ_DATDOK)
        mySkl1 = GVZag.GetRowCellValue(0, colRMZ_SKLADISTE)
        mySkl2 = GVZag.GetRowCellValue(0, colRMZ_SKLADISTE2)
        myDokPrateci = GVZag.GetRowCellValue(0, colRMZ_DOKPRATECI)
        ' Convert.ToString turns both Nothing and a database null into an empty string, so the
        ' "code - name" text is built only for rows that have an RMZ_PARTNER.
        If Not String.IsNullOrEmpty(Convert.ToString(GVZag.GetRowCellValue(0, colRMZ_PARTNER))) Then
            myPartner = GVZag.GetRowCellValue(0, colRMZ_PARTNER) & " - " & GVZag.GetRowCellValue(0, colPARTNERNAZIV)
        End If

        Dim rRn0 As New RMRadniNalogReport _
           (zagId, otacId, myDok, myDatDok, mySkl1, mySkl2, 0, myDokPrateci, myPartner, 0, "dbo.tblRMSta.RMS_ID ASC", False)
        ' CreateDocument must run before Pages holds anything that can be read or extended.
        rRn0.CreateDocument()


        ' The loop starts at 1 because row 0 was rendered above. myPartner is reset on each pass,
        ' so a row without a partner does not inherit the previous row's text.
        For cnt = 1 To GVZag.RowCount - 1


            zagId = GVZag.GetRowCellValue(cnt, colRMZ_ID)
            otacId = GVZag.GetRowCellValue(cnt, colRMZ_OTAC_ID)
            myDok = GVZag.GetRowCellValue(cnt, colRMZ_DOK)
            myDatDok = GVZag.GetRowCellValue(cnt, colRMZ_DATDOK)
            mySkl1 = GVZag.GetRowCellValue(cnt, colRMZ_SKLADISTE)
            mySkl2 = GVZag.GetRowCellValue(cnt, colRMZ_SKLADISTE2)
            myDokPrateci = GVZag.GetRowCellValue(cnt, colRMZ_DOKPRATECI)
            myPartner = ""
            If Not String.IsNullOrEmpty(Convert.ToString(GVZag.GetRowCellValue(cnt, colRMZ_PARTNER))) Then
                myPartner = GVZag.GetRowCellValue(cnt, colRMZ_PARTNER) & " - " & GVZag.GetRowCellValue(cnt, colPARTNERNAZIV)
            End If

            Dim rRn As New RMRadniNalogReport _
               (zagId, otacId, myDok, myDatDok, mySkl1, mySkl2, 0, myDokPrateci, myPartner, 0, "dbo.tblRMSta.RMS_ID ASC", False)
            rRn.CreateDocument()
            ' Each row's pages are added after the ones already collected. Three rows of two pages
            ' each give a six-page preview.
            rRn0.Pages.AddRange(rRn.Pages)
        Next

        Dim myTool As New DevExpress.XtraReports.UI.ReportPrintTool(rRn0, False)
        ' Only a ribbon preview is shown, and printing or exporting is left to the user from
        ' there.
        myTool.ShowRibbonPreview()
    End Sub

    Private Sub btnPrintKomentariUCD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKomentariUCD.ItemClick
        ' Each handler in this group passes a different first argument to PrintajPopratneDokumente
        ' (0, 1, 11, 6, 2, 4, 3 and 7) and 0 as the second.
        PrintajPopratneDokumente(0, 0)
    End Sub

    Private Sub btnPrintNalogSkladistu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintNalogSkladistu.ItemClick
        PrintajPopratneDokumente(1, 0)
    End Sub

    Private Sub btnPrintNalogSkladistu2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintNalogSkladistu2.ItemClick
        PrintajPopratneDokumente(11, 0)
    End Sub

    Private Sub btnPrintTrebovanje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintTrebovanje.ItemClick
        PrintajPopratneDokumente(6, 0)
    End Sub

    Private Sub btnPrintJedinicniNalog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintJedinicniNalog.ItemClick
        PrintajPopratneDokumente(2, 0)
    End Sub

    Private Sub btnPrintNormativ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintNormativ.ItemClick
        PrintajPopratneDokumente(4, 0)
    End Sub

    Private Sub btnPrintLabele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPopratneDokumente(3, 0)
    End Sub

    Private Sub btnPrintRNZbirno_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintRNZbirno.ItemClick
        PrintajPopratneDokumente(7, 0)
    End Sub

#End Region

#Region "Servisi"


    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click

    End Sub

    Private Sub btnCijepanjeRN_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCijepanjeRN.ItemClick
        CijepanjeNaloga()
    End Sub


    Private Sub btnRasporedMaterijala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRasporedMaterijala.ItemClick
        RasporedMaterijalaNaRadnomNalogu()

    End Sub


    Private Sub btnSnimiIzgledForme_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgledForme.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnVratiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnImportGS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportGS.ItemClick
        ' The import runs only when _Konto is positive and the app is online. The dialog starts
        ' from _Konto, and GVZag is reloaded after the dialog closes whatever its result.
        If _Konto > 0 Then
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Using import As New RMUpitnaImportRNForm
                    import.polaznoSkladiste = _Konto
                    import.ShowDialog(Me)
                    PopulateGridZagPrekoKlaseAsync()
                End Using
            Else
                modPomocneFunkcije.OpcijaNijeDostupnaUOffLine()
                Exit Sub
            End If
        Else
            ' Without a positive _Konto, a warning text from LR is shown instead.
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(175, -1))
        End If

    End Sub

    Private Sub btnExportJedinicneDeklaracije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportJedinicneDeklaracije.ItemClick

        ' Servisi gets 7 here, 8 from the quantity export and 9 from btnGenerisanjeSkarta.
        Servisi(7)

    End Sub

    Private Sub btnExportKolicinskeDeklaracije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportKolicinskeDeklaracije.ItemClick

        Servisi(8)

    End Sub


    ''' <summary>
    ''' Fetches a status for every GVZag row in one call, then writes each status into both the grid
    ''' and dtZag.
    ''' </summary>
    Private Sub btnProvjeraStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProvjeraStatus.ItemClick
        Dim i As Integer
        Dim j As Integer
        Dim sbAll As New System.Text.StringBuilder
        ' Builds a comma-separated RMZ_ID list in view order, with the comma placed before every
        ' value after the first. IDs 5, 9 and 12 give "5,9,12".
        For i = 0 To GVZag.RowCount - 1
            If sbAll.Length = 0 Then
                sbAll.Append(GVZag.GetRowCellValue(i, colRMZ_ID))
            Else
                sbAll.Append("," & GVZag.GetRowCellValue(i, colRMZ_ID))
            End If
        Next i
        Dim sAll As String = sbAll.ToString
        If sAll.EndsWith(",") Then
            sAll = sAll.Substring(0, sAll.Length - 1)
        End If

        Dim dtStatus As New DataTable("Statusi")

        dtStatus = classServisiRM.RadniNalozi_ProvjeriStatuse(sAll)
        If Not dtStatus Is Nothing Then
            If dtStatus.Rows.Count > 0 Then
                ' The status column is shown at visible index 20 and scrolled into view only when
                ' at least one status row came back.
                colRMZ_STATUS.VisibleIndex = 20
                GVZag.MakeColumnVisible(colRMZ_STATUS)
                For i = 0 To dtStatus.Rows.Count - 1
                    ' Each status row is matched against GVZag by RMZ_ID with a linear scan that
                    ' stops at the first match. A returned ID that is not in GVZag is ignored.
                    For j = 0 To GVZag.RowCount - 1
                        If dtStatus.Rows(i).Item("RMZ_ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                            GVZag.SetRowCellValue(j, colRMZ_STATUS, dtStatus.Rows(i).Item("STATUS"))
                            ' STATUS is added to dtZag as a String column on the first match, so
                            ' later writes can assume it exists.
                            If Not dtZag.Columns.Contains("STATUS") Then
                                dtZag.Columns.Add("STATUS", GetType(System.String))
                            End If
                            ' ViewRowHandleToDataSourceIndex maps the view handle to dtZag's row
                            ' index, because sorting or filtering makes the two differ.
                            ' AcceptChanges after each write leaves no pending changes from this
                            ' status-only update.
                            dtZag.Rows(GVZag.ViewRowHandleToDataSourceIndex(j)).Item("STATUS") = dtStatus.Rows(i).Item("STATUS")
                            dtZag.AcceptChanges()
                            Exit For
                        End If
                    Next j
                Next i
            End If
        End If


    End Sub


#End Region

#Region "Naimenovanje"

    Private Sub btnDodavanjeNaimenovanja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDodavanjeNaimenovanja.ItemClick
        DodavanjeNaimenovanjaNaNalog()
    End Sub
    Private Sub btnRazduzivanjeNaimenovanja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRazduzivanjeNaimenovanja.ItemClick
        RazduzivanjeNaimenovanjaNaloga()
    End Sub

    Private Sub btnServisiRNizDenvnihFaktura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisiRNizDenvnihFaktura.ItemClick
        KreiranjeRadnihNalogaIzDnevnihFaktura()
    End Sub

    Private Sub btnGenerisanjeSkarta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerisanjeSkarta.ItemClick
        Servisi(9)
    End Sub

    Private Sub btnProvjeraPorijekla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProvjeraPorijekla.ItemClick
        ProvjeraPorijeklaMaterijala_8_Posto()
    End Sub

    Private Sub btnOdPrijenosnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOdPrijenosnica.ItemClick
        SvakeOdPrijenosnica()
    End Sub

    ''' <summary>
    ''' When myFazRowIndex is a group row, the IDs come from the first data row inside that group.
    ''' Otherwise they come from the focused row. Both IDs are stored in the shared otacZagId and
    ''' zagId.
    ''' </summary>
    Private Sub SvakeOdPrijenosnica()
        If GVZag.IsGroupRow(myFazRowIndex) Then
            otacZagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_OTAC_ID)
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            otacZagId = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        End If


        ' The dialog opens only online. It gets _Konto, both IDs and a callback that reloads GVSta
        ' when the dialog reports back.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Using modal As New RadninaloziOdDokumenata
                modal.mySkladiste = _Konto
                modal.SetCallback = New SetNapomeneDelegat(AddressOf SvakeOdPrijenosnicaCallback) 'od zadnjeg tipa
                modal.myPosiljalac = 0
                modal.myZagID = zagId
                modal.myOtacID = otacZagId
                modal.ShowDialog()
            End Using
        Else
            modPomocneFunkcije.OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Reads the IDs from GVZag again by the same group-or-focused rule before reloading GVSta, so
    ''' the reload follows the row currently at myFazRowIndex.
    ''' </summary>
    Private Sub SvakeOdPrijenosnicaCallback(ByVal Napomena As String)
        If GVZag.IsGroupRow(myFazRowIndex) Then
            otacZagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_OTAC_ID)
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            otacZagId = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        End If

        PopulateGridStavke(zagId, otacZagId)
    End Sub


    Private Sub btnDostupnostMaterijala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDostupnostMaterijala.ItemClick

        ' Both ResponseForm handlers pass the whole dtZag and _Konto. Only the MyPosiljalac string
        ' differs between them.
        Using resp As New ResponseForm
            resp.MyPosiljalac = "RadniNalozi_DostupnostMaterijala"
            resp.dolazniDT_ZaRN = dtZag
            resp.MyPosiljalac2 = _Konto
            resp.ShowDialog(Me)
        End Using


    End Sub

    Private Sub btnMaterijaliPoDokumentu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaterijaliPoDokumentu.ItemClick

        Using resp As New ResponseForm
            resp.MyPosiljalac = "RadniNalozi_DostupnostPoDokumentu"
            resp.dolazniDT_ZaRN = dtZag
            resp.MyPosiljalac2 = _Konto
            resp.ShowDialog(Me)
        End Using

    End Sub

#End Region

#Region "Knjizenje"

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

#End Region

#Region "Zaglavlje"

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then

            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then

                'Alarm u ToDo list-i 
                Dim del As New ToDoDelegat(AddressOf OsvjeziToDo)
                ' BeginInvoke runs OsvjeziToDo on a thread-pool thread, so the save does not wait
                ' for it.
                del.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled() 'ovo zbog praznog zaglavlja
                If Not dtSta Is Nothing Then
                    ' Clearing dtSta empties GVSta, since the new header has no items yet.
                    dtSta.Rows.Clear()
                End If
            End If

            LockBasicWindow(0)

            If isNew Then
                SCC.Focus()
                btnNovaStavka.Focus()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Cancel writes nothing back. It only unlocks the window with LockBasicWindow(0) and plays the
    ''' cancel sound.
    ''' </summary>
    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub
#End Region


End Class
