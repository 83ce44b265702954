' Collects the criteria for a sales-by-customer or purchases-by-supplier report and opens it in a
' ribbon preview. Load reads myPosiljalac and myVS, so they must be assigned before the form is
' shown. Load fills four check-mark grids (partners, warehouses, article groups, manufacturers)
' with every row pre-selected. It also fills a checked list of grouping fields, a period combo and
' a unit-of-measure lookup. The period combo drives DatumiPrijedlog_Vrati to fill the two date
' editors. On print, the marked rows of each grid become one-column tables in a DataSet, and the
' checked grouping fields are joined in list order and passed to RMProdajPoKupcima.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Public Class RMProdajaNabavkaUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Selects customer or supplier mode: customers load partner type "152" and get price options
    ''' and the bar-code box, while suppliers load "153" and hide the price group. Any other value
    ''' skips both branches of Resursi.
    ''' </summary>
    Friend myPosiljalac As modConstants.KarticePosiljalac
    ''' <summary>
    ''' Warehouse type passed to classSklad.PopulateGridSklad; chkSvaSkladista switches it between 0
    ''' and pocetniVS, and the help topic depends on it.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Copy of myVS taken at load, so clearing the all-warehouses box can restore the caller's
    ''' type.
    ''' </summary>
    Private pocetniVS As VrsteSkladista
    ''' <summary>
    ''' One check-mark helper per grid; btnPrintaj reads SelectedCount from each before building the
    ''' report.
    ''' </summary>
    Dim selektKupDob As GridCheckMarkSelection
    Dim selektGrupa As GridCheckMarkSelection
    Dim selektSklad As GridCheckMarkSelection
    Dim selektProizv As GridCheckMarkSelection
    ''' <summary>
    ''' True only while Load sets up controls, so the checkbox and period handlers do not react to
    ''' that setup.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Eight period labels lettered A to H with text from LR; an entry's position becomes
    ''' cboPeriodi.SelectedIndex and then the case number in DatumiPrijedlog_Vrati, so the order
    ''' must match cases 0 to 7.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' Set once the warehouse helper exists, because PopulateSklad runs again whenever the
    ''' all-warehouses box changes and must not attach a second check column to GView.
    ''' </summary>
    Dim dodaoSelektSkladista As Boolean = False
    Private Sub RMProdajaNabavkaUpitnaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True
        ' Captured before anything can change myVS.
        pocetniVS = myVS
        Call Resursi()
        Call PopulateCetiriGrida()
        Call PopulateCheckList()
        Call PopulateCboPeriodi()
        Call PopulateCBOJM()
        ' Builds "1-month-year" from today and parses it with CDate, so the start defaults to the
        ' first of the current month; for example, month 3 gives "1-3-year", which is 1 March when
        ' the culture reads day first.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now()), Year(Now()))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now(), DateFormat.ShortDate)
        ' Handlers react from here on; selecting a period now refills the dates.
        isLoading = False
        SetHourGlass(False)
    End Sub
    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        ' Only supplier mode opens a help topic, chosen by warehouse type; customer mode opens
        ' nothing.
        If myPosiljalac = KarticePosiljalac.KarticaDobavljaca Then
            If myVS = VrsteSkladista.VeleprodajnoSkladiste Then
                HelpPoziv("121317")
            ElseIf myVS = VrsteSkladista.MaloprodajnoSkladiste Then
                HelpPoziv("131518")
            ElseIf myVS = VrsteSkladista.ProizvodnoSkladiste Then
                HelpPoziv("1415020")
            End If
        End If
        ' Always cancelled, so the form's built-in help behaviour never runs.
        e.Cancel = True
    End Sub
    Private Sub Resursi()
        If myPosiljalac = KarticePosiljalac.KarticaKupca Then
            Me.Text = LR(1387, -1)
            GViewPartneri.ViewCaption = LR(152, -1)
            ' Retail warehouses default to the third price option.
            If myVS = VrsteSkladista.MaloprodajnoSkladiste Then rgCijene.SelectedIndex = 2
            ' Runs after the retail default, so a user whose Profit right is 0 ends on option 1,
            ' with option 0 disabled, whatever the warehouse type.
            If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
                rgCijene.Properties.Items(0).Enabled = False
                rgCijene.SelectedIndex = 1
            End If
            chkBarKod.Visible = True
        ElseIf myPosiljalac = KarticePosiljalac.KarticaDobavljaca Then
            Me.Text = LR(1388, -1)
            GViewPartneri.ViewCaption = LR(153, -1)
            ' With the price group hidden, btnPrintaj passes price 0 in supplier mode.
            rgCijene.Visible = False
        End If
        GView.ViewCaption = LR(1040, -1)
        gViewGrupe.ViewCaption = LR(341, -1)
        gvProizvodjaci.ViewCaption = LR(344, -1)
        colP_SIFRA.Caption = LR(181, -1)
        colP_NAZIV.Caption = LR(251, -1)
        colP_TipPartnera.Caption = LR(2637, -1)
        colSKL_ID.Caption = LR(181, -1)
        colSKL_NAZIV.Caption = LR(1040, -1)
        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341, -1)
        colAGP_KATEGORIJA.Caption = LR(1125, -1)
        colPRO_P_SIFRA.Caption = LR(181, -1)
        colPRO_P_NAZIV.Caption = LR(344, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        GCGrupiranje.Text = LR(1698, -1)
        rgSintAnalitika.Properties.Items(0).Description = LR(614, -1)
        rgSintAnalitika.Properties.Items(1).Description = LR(615, -1)
        chkDnevnaObrada.Text = LR(1600, -1)
        chkBarKod.Text = LR(3042, -1)
        rgCijene.Properties.Items(0).Description = LR(1081, -1)
        rgCijene.Properties.Items(1).Description = LR(1215, -1)
        rgCijene.Properties.Items(2).Description = LR(1216, -1)
        lblJM.Text = LR(338, -1)
        chkSvaSkladista.Text = LR(1599, -1)
    End Sub
    Private Sub chkSvaSkladista_CheckedChanged(sender As Object, e As EventArgs) Handles chkSvaSkladista.CheckedChanged
        If Not isLoading Then
            ' Zero (all warehouses) while checked; clearing the box restores the type the form was
            ' opened with.
            If chkSvaSkladista.Checked Then
                myVS = 0
            Else
                myVS = pocetniVS
            End If
            Call PopulateSklad()
        End If
    End Sub
    Private Sub PopulateCetiriGrida()
        If myPosiljalac = KarticePosiljalac.KarticaKupca Then
            ' The partner type code follows the mode; both grids and selections are rebuilt only
            ' here, once per load.
            GCPartneri.DataSource = classServisiRM.ListaPartneraPoTipu("152")
        Else
            GCPartneri.DataSource = classServisiRM.ListaPartneraPoTipu("153")
        End If

        ' Adds a fixed 30-pixel check column at the left with filtering turned off, so the marks
        ' cannot be filtered away.
        selektKupDob = New GridCheckMarkSelection(GViewPartneri, False)
        selektKupDob.CheckMarkColumn.VisibleIndex = 0
        selektKupDob.CheckMarkColumn.Width = 30
        selektKupDob.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektKupDob.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektKupDob.CheckMarkColumn.OptionsFilter.AllowFilter = False
        ' Visits every row handle from 0 to Rows.Count - 1, so the grid opens with all partners
        ' marked; an empty list leaves nothing marked and printing is then refused.
        For i As Integer = 0 To CType(GCPartneri.DataSource, DataTable).Rows.Count - 1 Step 1
            selektKupDob.SelectRow(i, True)
        Next i

        ' Warehouses go through PopulateSklad because that list is reloaded later when the
        ' all-warehouses box changes.
        Call PopulateSklad()

        ' Groups and manufacturers follow the partner pattern: load, add the check column, and
        ' mark every row.
        GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ()
        selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False
        For i As Integer = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1 Step 1
            selektGrupa.SelectRow(i, True)
        Next i

        GCProizvodjaci.DataSource = classArtikal.PopulateProizvodjaceLINQ
        selektProizv = New GridCheckMarkSelection(gvProizvodjaci, False)
        selektProizv.CheckMarkColumn.VisibleIndex = 0
        selektProizv.CheckMarkColumn.Width = 30
        selektProizv.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektProizv.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektProizv.CheckMarkColumn.OptionsFilter.AllowFilter = False
        For i As Integer = 0 To CType(GCProizvodjaci.DataSource, DataTable).Rows.Count - 1 Step 1
            selektProizv.SelectRow(i, True)
        Next i
    End Sub
    Private Sub PopulateSklad()
        ' A myVS of 0 is passed when all warehouses are wanted.
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        ' The helper is built on the first call only; later calls keep it and only re-mark the
        ' rows of the new source.
        If Not dodaoSelektSkladista Then
            selektSklad = New GridCheckMarkSelection(GView, False)
            selektSklad.CheckMarkColumn.VisibleIndex = 0
            selektSklad.CheckMarkColumn.Width = 30
            selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektSkladista = True
        End If
        ' This source is a DataView rather than a DataTable, so its rows are counted through
        ' ToTable before each one is marked.
        For i As Integer = 0 To CType(GControl.DataSource, DataView).ToTable().Rows.Count - 1 Step 1
            selektSklad.SelectRow(i, True)
        Next i
    End Sub
    Private Sub PopulateCboPeriodi()
        ' Cleared first, so a repeat call does not duplicate the eight entries.
        cboPeriodi.Properties.Items.Clear()
        For Each myDescription As String In nizPerioda
            cboPeriodi.Properties.Items.Add(myDescription)
        Next
    End Sub
    Private Sub deDatumi_GotFocus(sender As Object, e As EventArgs) Handles deOdDatuma.GotFocus, deDodatuma.GotFocus
        ' Late-bound call on the date editor that got focus; selecting its text lets typing
        ' replace the whole date.
        sender.SelectAll()
    End Sub
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        Dim myIndex As Integer
        If Not isLoading Then
            myIndex = cboPeriodi.SelectedIndex
            ' Both bounds come from separate calls to DatumiPrijedlog_Vrati, 0 for the start and 1
            ' for the end, and each Date is formatted as a short date before assignment.
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), DateFormat.ShortDate)
            ' Moves focus to the print button so Enter can run the report straight after picking a
            ' period.
            btnPrintaj.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Returns the start (Koji 0) or the end (any other Koji) of the period at MyIndex, worked out
    ''' from today. An index that matches no case, such as -1, returns the default Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim DatumOd As Date
        Dim DatumDo As Date
        ' Read fresh on every call, so the start and the end are computed independently from the
        ' same clock.
        Dim myGodina As Integer = Year(Now())
        Dim myMjesec As Integer = Month(Now())
        Dim myDatum As Date
        Select Case MyIndex
            Case 0 'ovaj mjesec
                ' The day/month/year text is converted to Date for FormatDateTime, and its string
                ' result is converted back on assignment, so both conversions follow the current
                ' culture's date order.
                DatumOd = FormatDateTime("1/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                Select Case myMjesec
                    Case 4, 6, 9, 11  '30
                        DatumDo = FormatDateTime("30/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                    Case 2  '28 ili 29
                        ' February gets 29 days when the year divides by 4 and 28 otherwise.
                        If myGodina Mod 4 = 0 Then
                            DatumDo = FormatDateTime("29/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        Else
                            DatumDo = FormatDateTime("28/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        DatumDo = FormatDateTime("31/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                End Select
            Case 1 'ova godina
                ' Year to date runs from 1 January to today.
                DatumOd = CDate("01/01/" & Year(Now()))
                DatumOd = FormatDateTime(DatumOd, DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 2 'prošli mjesec
                ' January wraps to December of the year before; in month 1 of year Y the period is
                ' 1/12/(Y-1) to 31/12/(Y-1).
                If myMjesec = 1 Then
                    myMjesec = 12
                    myGodina = myGodina - 1
                Else
                    myMjesec = myMjesec - 1
                End If
                DatumOd = FormatDateTime("1/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                Select Case myMjesec
                    Case 4, 6, 9, 11  '30
                        DatumDo = FormatDateTime("30/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                    Case 2  '28 ili 29
                        If myGodina Mod 4 = 0 Then
                            DatumDo = FormatDateTime("29/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        Else
                            DatumDo = FormatDateTime("28/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        DatumDo = FormatDateTime("31/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                End Select
            Case 3 'prošla godina
                ' The whole previous calendar year.
                DatumOd = FormatDateTime("1/1/" & myGodina - 1, DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & myGodina - 1, DateFormat.ShortDate)
            Case 4 '2009
                ' Fixed start date written in the code, ending today.
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 5 '2009 do prošlu god
                ' Same fixed start, ending on the last day of the previous year.
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & myGodina - 1, DateFormat.ShortDate)
            Case 6
                ' Current quarter chosen by month; for example, month 5 gives 1/4 to 30/6 of this
                ' year.
                Select Case myMjesec
                    Case 1 To 3
                        DatumOd = FormatDateTime("1/1/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/3/" & myGodina, DateFormat.ShortDate)
                    Case 4 To 6
                        DatumOd = FormatDateTime("1/4/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/6/" & myGodina, DateFormat.ShortDate)
                    Case 7 To 9
                        DatumOd = FormatDateTime("1/7/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/9/" & myGodina, DateFormat.ShortDate)
                    Case 10 To 12
                        DatumOd = FormatDateTime("1/10/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/12/" & myGodina, DateFormat.ShortDate)
                End Select
            Case 7
                ' Previous quarter; months 1 to 3 wrap to October to December of the year before,
                ' and month 8 gives 1/4 to 30/6.
                Select Case myMjesec
                    Case 1 To 3
                        DatumOd = FormatDateTime("1/10/" & (myGodina - 1), DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/12/" & (myGodina - 1), DateFormat.ShortDate)
                    Case 4 To 6
                        DatumOd = FormatDateTime("1/1/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/3/" & myGodina, DateFormat.ShortDate)
                    Case 7 To 9
                        DatumOd = FormatDateTime("1/4/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/6/" & myGodina, DateFormat.ShortDate)
                    Case 10 To 12
                        DatumOd = FormatDateTime("1/7/" & myGodina, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/9/" & myGodina, DateFormat.ShortDate)
                End Select
        End Select
        If Koji = 0 Then
            DatumiPrijedlog_Vrati = DatumOd
        Else
            DatumiPrijedlog_Vrati = DatumDo
        End If
    End Function
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GControl.ProcessGridKey, GCProizvodjaci.ProcessGridKey, GCGrupe.ProcessGridKey, GCPartneri.ProcessGridKey
        ' In any of the four grids, Enter is turned into Tab so focus moves on, and it is marked
        ' handled so the grid does not process it too.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds five grouping fields whose Value is a table-qualified column name; btnPrintaj joins
    ''' the checked ones in list order. Partner, warehouse and group start checked, while
    ''' manufacturer and category start unchecked.
    ''' </summary>
    Private Sub PopulateCheckList()
        Dim item As CheckedListBoxItem
        For i As Int16 = 0 To 4 '5
            item = New CheckedListBoxItem
            If i < 3 Then
                item.CheckState = CheckState.Checked
            Else
                item.CheckState = CheckState.Unchecked
            End If
            Select Case i
                Case 0
                    item.Value = "dbo.tblRMZag.RMZ_PARTNER"
                    ' The partner caption follows the mode, customer or supplier.
                    If myPosiljalac = KarticePosiljalac.KarticaKupca Then
                        item.Description = LR(495, -1)
                    Else
                        item.Description = LR(497, -1)
                    End If
                Case 1
                    item.Value = "dbo.tblRMZag.RMZ_SKLADISTE"
                    item.Description = LR(1040, -1)
                Case 2
                    item.Value = "dbo.tblArtikli.ART_GRUPA"
                    item.Description = LR(341, -1)
                Case 3
                    item.Value = "dbo.tblArtikli.ART_PROIZVID"
                    item.Description = LR(344, -1)
                Case Else
                    item.Value = "dbo.tblArtGrupe.AGP_KATEGORIJA"
                    item.Description = LR(1125, -1)
            End Select
            item.Enabled = True
            CheckLista.Items.Add(item)
        Next i
    End Sub
    ''' <summary>
    ''' Moves the selected field up one place, which changes its position in the grouping string;
    ''' the first item stays where it is.
    ''' </summary>
    Private Sub btnGore_Click(sender As Object, e As EventArgs) Handles btnGore.Click
        Dim selItem As Object = CheckLista.SelectedItem
        Dim selIndex As Integer = CheckLista.SelectedIndex
        If selIndex <> 0 Then
            CheckLista.Items.RemoveAt(selIndex)
            CheckLista.Items.Insert(selIndex - 1, selItem)
            CheckLista.SelectedIndex = selIndex - 1
        End If
    End Sub
    ''' <summary>
    ''' Moves the selected field down one place; the last item stays where it is.
    ''' </summary>
    Private Sub btnDole_Click(sender As Object, e As EventArgs) Handles btnDole.Click
        Dim selItem As Object = CheckLista.SelectedItem
        Dim selIndex As Integer = CheckLista.SelectedIndex
        If selIndex <> CheckLista.ItemCount - 1 Then
            CheckLista.Items.RemoveAt(selIndex)
            CheckLista.Items.Insert(selIndex + 1, selItem)
            CheckLista.SelectedIndex = selIndex + 1
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim myCountMarkiraniRedovi As Integer
        ' Checks run in order (partners, groups, warehouses, manufacturers); the first grid with
        ' no marks gets a warning naming its caption and takes focus, and nothing is printed.
        myCountMarkiraniRedovi = selektKupDob.SelectedCount
        If myCountMarkiraniRedovi = 0 Then
            WarningMessage(LR(175, -1) & " - " & GViewPartneri.ViewCaption)
            GCPartneri.Focus()
            GCPartneri.Select()
            Exit Sub
        End If
        myCountMarkiraniRedovi = selektGrupa.SelectedCount
        If myCountMarkiraniRedovi = 0 Then
            WarningMessage(LR(175, -1) & " - " & gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If
        myCountMarkiraniRedovi = selektSklad.SelectedCount
        If myCountMarkiraniRedovi = 0 Then
            WarningMessage(LR(175, -1) & " - " & GView.ViewCaption)
            GControl.Focus()
            GControl.Select()
            Exit Sub
        End If
        myCountMarkiraniRedovi = selektProizv.SelectedCount
        ' An empty manufacturer list may pass with no marks; only a non-empty one requires at
        ' least one.
        If myCountMarkiraniRedovi = 0 AndAlso CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > 0 Then
            WarningMessage(LR(175, -1) & " - " & gvProizvodjaci.ViewCaption)
            GCProizvodjaci.Focus()
            GCProizvodjaci.Select()
            Exit Sub
        End If
        SetHourGlass(True)
        Dim rw As DataRow
        ' Each selection becomes its own named table in this DataSet, which is handed to the
        ' report.
        Dim SourceSQL As DataSet = New DataSet("Source")
        Dim rwSklad As DataRow
        Dim Kriterij As String = String.Empty
        Dim tblSklad As DataTable = New DataTable("tblSklad")
        tblSklad.Columns.Add("SKL_ID", GetType(Int16))
        ' Reads the helper's "CheckMarkSelection" cell row by row and copies SKL_ID only where it
        ' is True.
        For i As Int32 = 0 To GView.RowCount - 1 Step 1
            rw = GView.GetDataRow(i)
            Dim newSelected As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If Not newSelected Is Nothing AndAlso CBool(newSelected) = True Then
                rwSklad = tblSklad.NewRow
                rwSklad(0) = rw("SKL_ID")
                tblSklad.Rows.Add(rwSklad)
            End If
        Next
        SourceSQL.Tables.Add(tblSklad)

        Dim tblPartneri As DataTable = New DataTable("tblPartneri")
        tblPartneri.Columns.Add("P_PLU", GetType(Int32))
        Dim rwPartner As DataRow
        For i As Int32 = 0 To GViewPartneri.RowCount - 1 Step 1
            rw = GViewPartneri.GetDataRow(i)
            Dim newSelected As Object = GViewPartneri.GetRowCellValue(i, "CheckMarkSelection")
            If Not newSelected Is Nothing AndAlso CBool(newSelected) = True Then
                rwPartner = tblPartneri.NewRow
                ' Partners are identified by P_PLUKASE, stored in the P_PLU column.
                rwPartner(0) = rw("P_PLUKASE")
                tblPartneri.Rows.Add(rwPartner)
            End If
        Next
        SourceSQL.Tables.Add(tblPartneri)

        Dim tblArtGrupe As DataTable = New DataTable("tblArtGrupe")
        tblArtGrupe.Columns.Add("AGP_ID", GetType(Int32))
        Dim rwGrupe As DataRow
        For i As Int32 = 0 To gViewGrupe.RowCount - 1 Step 1
            rw = gViewGrupe.GetDataRow(i)
            Dim newSelected As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If Not newSelected Is Nothing AndAlso CBool(newSelected) = True Then
                rwGrupe = tblArtGrupe.NewRow
                rwGrupe(0) = rw("AGP_ID")
                tblArtGrupe.Rows.Add(rwGrupe)
            End If
        Next
        SourceSQL.Tables.Add(tblArtGrupe)
        ' The manufacturer table is added only when some are left unmarked; for example, 10 of 10
        ' marked adds no table, while 7 of 10 adds a seven-row table.
        If CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > selektProizv.SelectedCount Then
            Dim rwProizv As DataRow
            Dim tblProizvodjaci As DataTable = New DataTable("Proizvodjaci")
            tblProizvodjaci.Columns.Add("PLU", GetType(Int32))
            For i As Int32 = 0 To gvProizvodjaci.RowCount - 1 Step 1
                rw = gvProizvodjaci.GetDataRow(i)
                Dim newSelected As Object = gvProizvodjaci.GetRowCellValue(i, "CheckMarkSelection")
                If Not newSelected Is Nothing AndAlso CBool(newSelected) = True Then
                    rwProizv = tblProizvodjaci.NewRow
                    ' Manufacturers are also keyed by P_PLUKASE, here stored in the PLU column.
                    rwProizv(0) = rw("P_PLUKASE")
                    tblProizvodjaci.Rows.Add(rwProizv)
                End If
            Next
            SourceSQL.Tables.Add(tblProizvodjaci)
        End If
        ' Joins the checked values with "|" in current list order; for example, group moved above
        ' partner, with both checked, gives "dbo.tblArtikli.ART_GRUPA|dbo.tblRMZag.RMZ_PARTNER".
        ' With nothing checked, the string stays empty.
        For i As Int32 = 0 To CheckLista.Items.Count - 1 Step 1
            If CheckLista.Items(i).CheckState = CheckState.Checked Then
                If String.IsNullOrEmpty(Kriterij) Then Kriterij = CStr(CheckLista.Items(i).Value) Else Kriterij = String.Format("{0}|{1}", Kriterij, CheckLista.Items(i).Value)
            End If
        Next
        Dim myCijena As Int16 = 0
        ' The price choice is used only in customer mode; suppliers keep 0.
        If myPosiljalac = KarticePosiljalac.KarticaKupca Then myCijena = CShort(rgCijene.EditValue)
        ' Passes the raw date editor values, the daily-processing and bar-code flags, the index of
        ' the synthetic/analytic choice and the unit code from cboJM.
        Dim rpt As XtraReport = New RMProdajPoKupcima(SourceSQL, Kriterij, myCijena, deOdDatuma.EditValue, deDodatuma.EditValue, chkDnevnaObrada.Checked, rgSintAnalitika.SelectedIndex, chkBarKod.Checked, CShort(cboJM.EditValue))
        Dim printTool As New ReportPrintTool(rpt)
        printTool.ShowRibbonPreview()

    End Sub
    ''' <summary>
    ''' Fills a lookup with four Int16 codes from 0 to 3 and their captions; only the caption column
    ''' is shown, while the code goes to the report.
    ''' </summary>
    Private Sub PopulateCBOJM()
        Dim tbl As DataTable = New DataTable()
        tbl.Columns.Add("VM", GetType(Int16))
        tbl.Columns.Add("DM", GetType(String))
        Dim row As DataRow = tbl.NewRow
        row("VM") = 0S
        row("DM") = LR(2977, -1)
        tbl.Rows.Add(row)
        row = tbl.NewRow
        row("VM") = 1S
        row("DM") = String.Format("{0} {1}", LR(778, -1), LR(783, -1))
        tbl.Rows.Add(row)
        row = tbl.NewRow
        row("VM") = 2S
        row("DM") = String.Format("{0} {1}", LR(824, -1), LR(783, -1))
        tbl.Rows.Add(row)
        row = tbl.NewRow
        row("VM") = 3S
        row("DM") = LR(1779, -1)
        tbl.Rows.Add(row)

        cboJM.Properties.DataSource = tbl
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"
        Dim col As LookUpColumnInfo = New LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(col)
        ' Set as a Short so the default matches the Int16 VM column; this selects code 0, the
        ' first row.
        cboJM.EditValue = 0S
    End Sub
End Class
